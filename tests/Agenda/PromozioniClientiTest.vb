Imports System.Reflection

''' <summary>002 promozioni (CRM's Promozioni): a new promotion, its customers selected and saved, e-mailed, exported, printed.</summary>
Public Class PromozioniClientiTest
    Inherits AgendaBase

    <Fact>
    Public Sub NuovaPromozioneClientiScelti_Email_Excel_Stampa()
        Exec(Crmdb, "INSERT INTO TB_FASCIA (TI_DESC) VALUES ('Fascia A')")
        Exec(Crmdb, "INSERT INTO TB_SETTORE (SI_DESC) VALUES ('Edilizia')")
        Exec(Crmdb, "INSERT INTO TB_SODDIS (SO_DESC) VALUES ('Alta')")
        Exec(Crmdb, "INSERT INTO TB_TIPOCLI (TC_DESC) VALUES ('Azienda')")
        Exec(Crmdb, "INSERT INTO TB_SERVIZI (TS_SERVIZIO, TS_DESCRI) VALUES ('SITO', 'Sito web')")
        Exec(Crmdb, "INSERT INTO GEO_COMUNI (COMUNE, CAP, SIGLA) VALUES ('ROMA', '00100', 'RM')")
        Exec(Crmdb, "INSERT INTO SERVIZI (SER, SERDES, SERCOD, SERCLI) VALUES ('SITO', 'Sito web', 1, 5)")
        Exec(Crmdb, "INSERT INTO SERVIZI (SER, SERDES, SERCOD, SERCLI) VALUES ('SITO', 'Sito web', 1, 6)")
        Exec(Crmdb, "UPDATE CLIENTI SET SETTORE = 'Edilizia', FASCIA = 1, PR = 'RM', SODDISF = 'Alta' WHERE CODCLI = 5")
        Exec(Crmdb, "UPDATE CLIENTI SET SETTORE = 'Edilizia', FASCIA = 1, PR = 'RM', SODDISF = 'Bassa', CITCLI = 'ROMA', TIPO = 'Azienda' WHERE CODCLI = 6")
        Dim f As mnu_agenda.promozioni = Apri(New mnu_agenda.promozioni)
        Console.WriteLine("DBG " & String.Join(";", Ui.Run(Sub() f.btn_nuovo.PerformClick(), onDialog:=Sub(d)
                                                                      Dim p As mnu_agenda.instbpromo = d
                                                                      p.editPROM_NOME.Text = "Primavera"
                                                                      p.editPROM_DESCRI.Text = "Offerta di primavera"
                                                                      p.dt1.Value = New Date(2024, 3, 15)
                                                                      p.editPROM_MAIL.Checked = True
                                                                      p.editPROM_OGGETTO.Text = "Sconti"
                                                                      p.btn_salva.PerformClick()
                                                                  End Sub)))
        Console.WriteLine("DBG promo=" & f.editPROMO.Text & " cod=" & f.editCODPRO.Text)
        Console.WriteLine("DBG " & String.Join("|", Valori(Crmdb, "SELECT * FROM TB_PROMO")))
        F3(f.editCITCLI, Riga())
        F3(f.editTIPO, Riga())
        F3(f.editSETTORE, Riga())
        F3(f.editFASCIA, Riga())
        F3(f.editSODDISF, Riga())
        F3(f.editSERINUSO, Riga())
        Console.WriteLine("DBG filters " & String.Join("|", {f.editCITCLI.Text, f.editTIPO.Text, f.editSETTORE.Text, f.editFASCIA.Text, f.editSODDISF.Text, f.editSERINUSO.Text}))
        Console.WriteLine("DBG search " & String.Join(";", Ui.Run(Sub() f.btn_search.PerformClick(), DialogResult.Yes)))
        Console.WriteLine("DBG grid " & f.grd_clienti.RowCount & " " & CStr(f.grd_clienti("RAGCLI", 0).Value))
        Console.WriteLine("DBG bs=" & f.PROMOINVIATEBindingSource.Count & " pos=" & f.PROMOINVIATEBindingSource.Position & " rows=" & String.Join(",", f.PROMOINVIATE_DS.PROMOINVIATE.Rows.Cast(Of DataRow)().Select(Function(r) r.RowState.ToString() & ":" & r("id").ToString() & "/" & r("PR_CLI").ToString())) & " grid=" & String.Join(",", f.grd_clienti.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("ID").Value) & "/" & CStr(r.Cells("RAGCLI").Value) & "/" & r.IsNewRow)))
        f.btn_salva.PerformClick()
        Console.WriteLine("DBG " & String.Join("|", Valori(Crmdb, "SELECT * FROM PROMOINVIATE")))
    End Sub
End Class
