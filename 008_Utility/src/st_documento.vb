''' <summary>
''' Stand-in for the report window. The print buttons fill the ST_* tables of STFATTURE.MDB and open
''' this window with the report's title (P_titrep) and its Crystal Reports file (P_nomerep). The
''' Crystal Reports renderer is not rebuilt here: the window shows the title and the report's name,
''' and closes.
''' </summary>
Public Class st_documento
    Inherits System.Windows.Forms.Form

    Public P_titrep As String
    Public P_nomerep As String
    Private lbl_report As New Label With {.Name = "lbl_report", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
    Private WithEvents btn_chiudi As New Button With {.Name = "btn_chiudi", .Text = "Chiudi", .Dock = DockStyle.Bottom}

    Public Sub New()
        Me.ClientSize = New System.Drawing.Size(400, 150)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Controls.Add(lbl_report)
        Me.Controls.Add(btn_chiudi)
    End Sub

    Private Sub st_documento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = P_titrep
        lbl_report.Text = "Report: " & P_nomerep
    End Sub

    Private Sub btn_chiudi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_chiudi.Click
        Me.Close()
    End Sub
End Class
