''' <summary>
''' Checks that a first start on an empty database writes the default configura row, opens the
''' settings form and shows only the folder-created message.
''' </summary>
Public Class AvvioTests
    Inherits Banco

    <Fact>
    Public Sub PrimoAvvioCreaLaConfigurazioneEApreLeImpostazioni()
        Avvia()
        Attendi(Function() My.MyProject.Forms.FrmConfigura.Visible)
        Dim riga = Esegui("SELECT numero, Numeratore, tempo, Colonne, Caratteri FROM configura").Single()
        Assert.Equal({1L, 1L, 5L, 80L, "46"}, riga)
        Assert.Equal({"Creata cartella di default"}, Messaggi)
        Assert.Equal(0, Azioni.ServerArmato)
    End Sub
End Class
