''' <summary>
''' Checks how the main form handles updates at startup and at close, judged by the package file in
''' the documents tellavik folder, the messages shown and the Azioni counters. A leftover package at
''' the same version is deleted silently. A newer version is downloaded when closing. A package
''' already present prompts, and is kept when the answer is No. An unreachable version server gives
''' a ConnectFailure message while the server still ends up armed.
''' </summary>
Public Class AggiornamentoTests
    Inherits Banco

    Private Shared ReadOnly Documenti As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "/tellavik/"
    Private Shared ReadOnly Pacchetto As String = Documenti & "TellaVikAgg.zip"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with no package in the
    ''' folder unless it writes one itself.
    ''' </summary>
    Public Sub New()
        If File.Exists(Pacchetto) Then File.Delete(Pacchetto)
    End Sub

    <Fact>
    Public Sub StessaVersioneCancellaIlPacchettoRimasto()
        Directory.CreateDirectory(Documenti)
        File.WriteAllText(Pacchetto, "vecchio")
        Configura()
        Avvia()
        Assert.False(File.Exists(Pacchetto))
        Assert.Empty(Messaggi)
    End Sub

    <Fact>
    Public Sub NuovaVersioneScaricataAllaChiusura()
        Dim pubblicato = Cartella & "pubblicato.zip"
        File.WriteAllText(pubblicato, "pacchetto nuovo")
        AvviaStub("--versione", "9.9.9.9", "--pacchetto", pubblicato)
        Configura()
        Dim principale = Avvia()
        Assert.Equal(1, Azioni.AggiornaGo)
        Clicca(principale.BtuRearmServer)
        ' The program's own end after the download (Application.Exit) would end the test host too:
        ' the download runs on a WebClient without that handler.
        GetType(FrmTellaVik).GetField("_wClient", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(principale, New Net.WebClient())
        Risposta = DialogResult.Yes
        Clicca(principale.BtuChiudi)
        ' The published file holds "pacchetto nuovo", 15 ASCII characters written as 15 bytes, so
        ' a length of 15 shows that the whole package has arrived.
        Attendi(Function() File.Exists(Pacchetto) AndAlso New FileInfo(Pacchetto).Length = 15)
        Threading.Thread.Sleep(500)
        Assert.Equal("pacchetto nuovo", File.ReadAllText(Pacchetto))
    End Sub

    <Fact>
    Public Sub PacchettoPresenteChiedeDiAggiornare()
        Directory.CreateDirectory(Documenti)
        File.WriteAllText(Pacchetto, "pacchetto nuovo")
        AvviaStub("--versione", "9.9.9.9")
        Configura()
        Risposta = DialogResult.No
        Avvia()
        Assert.Equal({"E' PRESENTE UN AGGIORNAMENTO, Avviare l'aggiornamento?"}, Messaggi)
        Assert.True(File.Exists(Pacchetto))
        Assert.Equal(0, Azioni.AggiornaGo)
    End Sub

    <Fact>
    Public Sub ServerAggiornamentiIrraggiungibile()
        My.MySettings.Default("IndirizzoVersione") = "http://127.0.0.1:9/tellavik.php"
        Configura()
        Dim principale = Avvia()
        Assert.StartsWith("Error: ConnectFailure", Messaggi.Single())
        Assert.Equal(1, Azioni.ServerArmato)
        Assert.Equal("Disattiva Server", principale.BtuRearmServer.Text)
    End Sub
End Class
