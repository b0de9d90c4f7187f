''' <summary>
''' Info (menu "?"): the program's name and the installed version that Utility.versione reads.
''' </summary>
Public Class info

    Private Sub info_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim ver As New Utility.versione
        lbl_versione.Text = "Versione " & ver.leggiver
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Me.Close()
    End Sub
End Class
