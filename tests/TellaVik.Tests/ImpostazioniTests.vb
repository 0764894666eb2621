''' <summary>
''' Exercises the settings form end to end: it is filled and saved, the configura row is read back
''' through Esegui, and the program is restarted to check that the values return on the main form.
''' Further tests cover saving with blank fields, startup with an empty apiKey, the print preview of
''' a listed document, and how closing and stopping change the main form and Azioni.ServerArmato.
''' The tests run through the Banco helpers Avvia, Configura, Clicca and Esegui in order. Azioni
''' holds the live service address, the path and the armed flag that the assertions read after each
''' step.
''' </summary>
Public Class ImpostazioniTests
    Inherits Banco

    <Fact>
    Public Sub ImpostazioniSalvateTornanoAlRiavvio()
        ' Without a prior Configura, startup opens FrmConfigura, and its printer choice is
        ' expected to default to "PDF".
        Avvia()
        Dim impostazioni As FrmConfigura = My.MyProject.Forms.FrmConfigura
        Attendi(Function() impostazioni.Visible)
        Assert.Equal("PDF", impostazioni.CmbSysPrint.Text)
        Assert.Contains("PDF", impostazioni.CmbSysPrint.Items.Cast(Of String)())
        impostazioni.TabControl1.SelectedIndex = 0
        impostazioni.TxtRagioneSociale.Text = "Bar Roma"
        impostazioni.TxtPartitaIva.Text = "01234567890"
        impostazioni.TabControl1.SelectedIndex = 1
        impostazioni.TxtApiKey.Text = ApiKey
        impostazioni.TxtPassword.Text = Password
        ' The address is typed with any trailing slash removed, yet the saved row and
        ' Azioni.services must still equal Servizio.
        impostazioni.TxtServices.Text = Servizio.TrimEnd("/"c)
        impostazioni.TabControl1.SelectedIndex = 2
        impostazioni.TxtPercorso.Text = Invii
        impostazioni.TxtPrefisso.Text = "BAR"
        impostazioni.TabControl1.SelectedIndex = 4
        ' Choosing the 58-column option fills in 58 columns and 32 characters.
        Clicca(impostazioni.RdbColonne58)
        Assert.Equal({"58", "32"}, {impostazioni.TxtColonne.Text, impostazioni.TxtCaratteri.Text})
        Clicca(impostazioni.BtuSalva)
        ' Saving also writes a scadenza of 2199-12-31 and stores the column count as a number.
        Assert.Equal({"Bar Roma", Servizio, Invii, "BAR", New Date(2199, 12, 31), 58L},
                     Esegui("SELECT Descrizione, services, percorso, prefisso, scadenza, Colonne FROM configura").Single())
        Assert.Equal(Servizio, Azioni.services)

        ' Closing every form and starting again checks that the values come back from the
        ' database; a complete configuration arms the server, so ServerArmato reads 1.
        ChiudiForme()
        Dim principale = Avvia()
        Assert.Equal({"Bar Roma", "01234567890", ApiKey, Servizio, Invii, "BAR", "58"},
                     {principale.LblDenominazione.Text, principale.LblPartitaIva.Text, principale.LblApiKey.Text, principale.LblServices.Text,
                      principale.LblPercorso.Text, principale.LblPrefisso.Text, principale.LblColonne.Text})
        Assert.Equal(1, Azioni.ServerArmato)
        impostazioni = My.MyProject.Forms.FrmConfigura
        impostazioni.Show()
        ' Typing 80 in the column box selects the matching radio button, the reverse of the
        ' earlier 58 click.
        impostazioni.TxtColonne.Text = "80"
        Assert.True(impostazioni.RdbColonne80.Checked)
    End Sub

    <Fact>
    Public Sub SalvataggioConCampiVuoti()
        Configura()
        Dim principale = Avvia()
        Clicca(principale.BtuRearmServer)
        ' With Colonne cleared to NULL, saving stores 80. Blank services and percorso are stored
        ' and copied to Azioni as empty strings rather than refused.
        Esegui("UPDATE configura SET Colonne = NULL")
        Clicca(principale.BtuSetUp)
        Dim impostazioni As FrmConfigura = My.MyProject.Forms.FrmConfigura
        impostazioni.TabControl1.SelectedIndex = 1
        impostazioni.TxtServices.Text = ""
        impostazioni.TabControl1.SelectedIndex = 2
        impostazioni.TxtPercorso.Text = ""
        Clicca(impostazioni.BtuSalva)
        Assert.Equal({"", "", 80L}, Esegui("SELECT services, percorso, Colonne FROM configura").Single())
        Assert.Equal({"", ""}, {Azioni.services, Azioni.Percorso})
    End Sub

    <Fact>
    Public Sub ValoreMancanteApreLeImpostazioni()
        Configura()
        Esegui("UPDATE configura SET apiKey = ''")
        Avvia()
        ' An empty apiKey stops startup with the "ApiKey" message, shows the settings form and
        ' leaves the server unarmed at 0.
        Assert.Contains("Chiavi accesso incomplete (ApiKey)", Messaggi)
        Assert.True(My.MyProject.Forms.FrmConfigura.Visible)
        Assert.Equal(0, Azioni.ServerArmato)
    End Sub

    <Fact>
    Public Sub AnteprimaDelDocumentoCorrente()
        Configura()
        Dim principale = Avvia()
        Clicca(principale.BtuRearmServer)
        Scontrino("xonxoff01.txt", """CAFFE""120H1R", "200H1T")
        Clicca(principale.BtuTuttiFile)
        principale.LstFile.SelectedIndex = 0
        Dim pagine As Integer = 0
        ' Counting PrintPage calls shows that the preview, opened once, renders the selected
        ' document as one page.
        AddHandler principale.PrtDocumento.PrintPage, Sub(s, e) pagine += 1
        Clicca(principale.BtuPreStampa)
        Assert.Equal(1, Anteprime)
        Assert.Equal(1, pagine)
    End Sub

    <Fact>
    Public Sub ChiudiNascondeEStopRiporta()
        Configura()
        Dim principale = Avvia()
        ' Closing only hides the main form, and the Stop menu item shows it again and disarms it.
        ' Messaggi ends with a single entry, so neither step shows a message. The second close,
        ' answered No, announces the shutdown and keeps the form visible.
        Clicca(principale.BtuChiudi)
        Assert.False(principale.Visible)
        principale.StopToolStripMenuItem.PerformClick()
        Assert.True(principale.Visible)
        Assert.Equal(0, Azioni.ServerArmato)
        Risposta = DialogResult.No
        Clicca(principale.BtuChiudi)
        Assert.Equal({"Si procede alla disattivazione del servizio di invio"}, Messaggi)
        Assert.True(principale.Visible)
    End Sub
End Class
