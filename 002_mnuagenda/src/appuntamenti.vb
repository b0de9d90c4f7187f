' Declares the designer half of a Windows Forms window, holding its labels, text boxes, masked
' text box, check box, toolbar buttons and grid columns, plus plain state fields. The constructor
' calls InitializeComponent, which creates and wires the controls. The Dispose override releases
' the designer's components container and then hands off to the base Form. The private G_ fields
' hold internal flags and codes. The public P_, Azi_user and AZI_codice fields can be set from
' outside the form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class appuntamenti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must come first: until it runs, every WithEvents control field below is
    ''' Nothing, so touching one earlier throws a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base Form cleanup run even when disposing the components
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone. The Nothing check covers a form whose designer created no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs on both paths, with the same disposing flag, so the base class still
            ' releases its own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, a method can subscribe with a Handles clause,
    ''' and reassigning a field moves that subscription to the new control.
    ''' </summary>
    Friend WithEvents editCO_DC As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents editCO_AGENTE As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents editCO_DESC As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These twenty columns are all plain text columns with no members of their own beyond what the
    ''' designer assigns.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents editCO_TEL As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents editCO_INDIR As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents editCO_PERSONA As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is the only CheckBox control among the fields. The other check box is the COSVOLTO grid
    ''' column.
    ''' </summary>
    Friend WithEvents editCO_ANNULATO As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These ToolStripButtons raise Click like ordinary buttons, but they live inside a ToolStrip
    ''' rather than directly on the form.
    ''' </summary>
    Friend WithEvents btn_stampa As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Two separate TextBox fields exist here, profilo and editCO_PROFILO. Any code that reads or
    ''' writes one does not update the other.
    ''' </summary>
    Friend WithEvents profilo As System.Windows.Forms.TextBox
    Friend WithEvents editCO_PROFILO As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The only DataGridViewCheckBoxColumn among the grid columns, so its cells hold Boolean
    ''' values, while every other column is text.
    ''' </summary>
    Friend WithEvents COSVOLTO As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CORICDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COTIPOAPP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODESCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COREFIMMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CONOTEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINI1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COFIN1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINI2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COFIN2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COREFSOCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COTELDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINTERLCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COFONTEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CORICHIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODESC2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' These are private, so only the form's own code can change them. The Booleans start False and
    ''' the Strings start as Nothing until assigned.
    ''' </summary>
    Private G_contnuo As Boolean
    Private G_contvis As Boolean
    Private G_codc As String
    Private G_coric As String
    ''' <summary>
    ''' These public fields start as Nothing for Strings and 0 for Integers until outside code
    ''' assigns them. Code that reads them must handle those defaults.
    ''' </summary>
    Public P_stato As String
    Public P_giorno As String
    Public P_ora As String
    Public P_COID As String
    Public P_richi As Integer
    Public P_tel As String
    Public P_codprofilo As Integer
    Public P_desprofilo As String
    ''' <summary>
    ''' These are public Strings with no initializer, so they stay Nothing unless set from outside
    ''' the form.
    ''' </summary>
    Public Azi_user As String
    Public AZI_codice As String

End Class
