Imports System.Data.OleDb


Public Class Dia_tipocli2

    Public AZI_user As String
    Public AZI_codice As String

    ''' <summary>
    ''' Result of the dialog, read by callers after it closes: the chosen row's TCDESC value after
    ''' OK or double-click, or an empty string after Button2.
    ''' </summary>
    Public G_tipocli

    Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        assegnadir()
        ' The database path comes from G_dir, which assegnadir sets. Load rebuilds this string
        ' after copying AZI_codice into G_azi, so the adapter is pointed again before Fill.
        Me.TB_TIPOCLITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;" _
                        & "Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"

    End Sub
    Private Shared m_vb6FormDefInstance As Dia_tipocli2
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Returns one shared form, creating a new one when none exists yet or when the previous one
    ''' has been disposed.
    ''' </summary>
    Public Shared Property DefInstance() As Dia_tipocli2
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Dia_tipocli2()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal value As Dia_tipocli2)
            m_vb6FormDefInstance = value
        End Set
    End Property

    Private Sub Dia_tipocli2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        G_azi = AZI_codice
        assegnadir()
        Me.TB_TIPOCLITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;" _
                        & "Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"

        ' Loads TB_TIPOCLI into the dataset. It runs after the connection is rebuilt, so it reads
        ' the database for the current G_dir.
        Me.TB_TIPOCLITableAdapter.Fill(Me.TIPOCLIDataSet1.TB_TIPOCLI)


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim i2 As Integer
        ' CurrentRow is Nothing when the grid has no current row, so reading Index throws. The
        ' catch turns that into -1, and the message below is shown instead of an error.
        Try
            i2 = DataGrid1.CurrentRow.Index
        Catch ex As System.Exception
            i2 = -1
        End Try

        If i2 < 0 Then
            MsgBox("Riga non selezionata")
            Exit Sub
        End If


        ' The form closes only after a valid row has given its TCDESC value.
        G_tipocli = DataGrid1.Item("TCDESC", i2).Value
        Me.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' An empty value tells the caller that nothing was chosen.
        G_tipocli = ""
        Me.Close()
    End Sub

    Private Sub DataGrid1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellContentClick

    End Sub

    ''' <summary>
    ''' Repeats the btn_ok selection logic, so a double-click acts as OK.
    ''' </summary>
    Private Sub DataGrid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid1.DoubleClick
        Dim i2 As Integer
        Try
            i2 = DataGrid1.CurrentRow.Index
        Catch ex As System.Exception
            i2 = -1
        End Try

        If i2 < 0 Then
            MsgBox("Riga non selezionata")
            Exit Sub
        End If


        G_tipocli = DataGrid1.Item("TCDESC", i2).Value
        Me.Close()

    End Sub
End Class
