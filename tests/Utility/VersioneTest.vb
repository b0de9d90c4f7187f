''' <summary>Utility.versione's values in progcrm.ini (through the kernel32 stand-in) and the activation and renewal dialogs that store the typed key.</summary>
Public Class VersioneTest
    Inherits CrmTest

    ''' <summary>Shows the dialog as CRM's licence check does, types the key and clicks the button.</summary>
    Private Shared Sub TypeKey(ByVal dialog As Form, ByVal key As String, ByVal button As String)
        ' Find also searches nested controls; indexing (0) takes the first match and throws if the
        ' control is absent, which fails the test.
        Ui.Run(Sub() dialog.ShowDialog(), , Sub(f)
                                                f.Controls.Find("editCHIAVE", True)(0).Text = key
                                                CType(f.Controls.Find(button, True)(0), Button).PerformClick()
                                            End Sub)
    End Sub

    <Fact>
    Public Sub TheVersionIsSeededAndTheTypedKeysAreStored()
        Dim ver As New Utility.versione
        ' A fresh versione reads the seeded version before anything has been written.
        Assert.Equal("01.01.01", ver.leggi_curver)
        Dim ini As String = Path.Combine(Root, "gea.net", "arc", "progcrm.ini")
        Assert.Contains("Versione=01.01.01", File.ReadAllText(ini))
        ' ver0 stores the new version; the final assertion checks that storing keys leaves it
        ' unchanged.
        ver.ver0("02.00.00")
        Assert.Equal("02.00.00", ver.leggi_curver)
        Assert.Equal("", ver.leggi_activ)

        Dim a As New Utility.attivaprog
        a.Show()
        ' Clicking OK with an empty key must produce exactly this one message and store nothing.
        Assert.Equal({"Inserire il codice di attivazione"}, Ui.Run(Sub() CType(a.Controls.Find("btn_ok", True)(0), Button).PerformClick()))
        a.Close()
        Assert.False(a.P_attiva)
        Dim cancelled As New Utility.attivaprog
        TypeKey(cancelled, "PROVA-TEST", "btn_annulla")
        ' Cancelling after typing a key leaves P_attiva False and no key stored.
        Assert.Equal({False, ""}, {cancelled.P_attiva, ver.leggi_activ})

        Dim activated As New Utility.attivaprog
        ' The surrounding spaces are trimmed, so the stored key is expected without them.
        TypeKey(activated, " PROVA-TEST-1 ", "btn_ok")
        Assert.Equal({True, "PROVA-TEST-1"}, {activated.P_attiva, ver.leggi_activ})
        ' The renewal dialog overwrites the key that activation stored.
        TypeKey(New Utility.rinnovo, "PROVA-TEST-2", "btn_ok")
        Assert.Equal("PROVA-TEST-2", ver.leggi_activ)
        Assert.Equal("02.00.00", ver.leggi_curver)
    End Sub
End Class
