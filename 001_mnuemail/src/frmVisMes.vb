''' <summary>
''' Shows a stored mail message and lets the user edit its attachment list. Callers fill the public
''' fields before showing the form, and the load handler copies them into the controls. The
''' attachment list then grows through the file dialog and shrinks with the Delete key. The
''' form-level counter i is reused by every loop.
''' </summary>
Public Class frmVisMes

    Dim i As Integer

    Public P_account As String
    Public P_password As String
    Public P_Smtp As String
    Public P_PSmtp As Integer
    Public P_nomevis As String
    Public P_pwdserver As Boolean
    Public AZI_User As String
    Public AZI_codice As String
    Public P_annulla As Boolean = True
    Public P_oggetto As String
    Public P_CCN As String
    Public P_DA As String
    Public P_allegati As String
    Public P_body As String
    Public P_idmail As Integer


    Private Sub frmNMess_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


    End Sub

    Private Sub frmNMess_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Pa() As String
        Dim it As ListViewItem
        Dim im As String

        G_azi = AZI_codice

        assegnadir()

        edit_Da.Text = P_account
        edit_Oggetto.Text = P_oggetto
        edit_CCN.Text = P_CCN
        ' A blank body leaves the viewer empty. Otherwise Chr(244) and Chr(245) are turned back
        ' into single and double quotes before the body is shown as HTML.
        If Trim(P_body) <> "" Then
            im = P_body
            im = Replace(im, Chr(244), "'")
            im = Replace(im, Chr(245), """")
            editBody.DocumentText = im
        End If
        ' For "a.pdf;;b.doc;" Split gives four entries, and the check below skips the two empty
        ' ones.
        Pa = Split(P_allegati, ";")
        i = 0

        While i <= Pa.Count - 1

            If Trim(Pa(i)) <> "" Then
                it = New ListViewItem
                ' Stored attachments show the whole stored string in both columns, while files
                ' added from the dialog show only the file name first.
                it.Text = Pa(i)
                it.SubItems.Add(Pa(i))
                it.ImageIndex = 0
                lsvAll.Items.Add(it)
            End If

            i = i + 1
        End While


    End Sub

    Private Sub dlgApri_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dlgApri.FileOk

        i = 0
        While i <= dlgApri.FileNames.Count - 1

            Dim it As New ListViewItem
            it.Text = System.IO.Path.GetFileName(dlgApri.FileNames(i))
            it.SubItems.Add(dlgApri.FileNames(i))
            it.ImageIndex = 0
            lsvAll.Items.Add(it)

            i = i + 1
        End While

    End Sub

    Private Sub lsvAll_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lsvAll.KeyDown
        If lsvAll.SelectedItems.Count > 0 And e.KeyCode = Keys.Delete Then

            ' Walks from the last selected item down, since each Remove shrinks SelectedItems and
            ' would shift the items ahead of a forward loop.
            i = lsvAll.SelectedItems.Count - 1
            While i >= 0
                lsvAll.SelectedItems.Item(i).Remove()

                i = i - 1
            End While

        End If
    End Sub
End Class
