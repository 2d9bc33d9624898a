Imports MyRadiomatisme

Public Class DemarrageTests

    <Fact>
    Public Sub Le_demarrage_cree_la_base_puis_la_relit()
        Programme.Executer(Sub()
                               Dim f = Programme.Principale
                               Assert.True(File.Exists(Path.Combine(Programme.Dossier, "Database", "Database.mrm")))
                               ' La sauvegarde du jour est la base telle que le démarrage l'a créée.
                               Dim sauvegarde As New Dts_Config
                               sauvegarde.ReadXml(Directory.GetFiles(Path.Combine(Programme.Dossier, "Database Save"), "Database_*.mrm").Single, XmlReadMode.IgnoreSchema)
                               Assert.Equal(1, sauvegarde.Config.Count)
                               Assert.Equal(90, CInt(sauvegarde.Config(0).Aud_Vol))
                               Assert.Equal("{{ARTISTE}} - {{TITRE}}", sauvegarde.Config(0).Export_Tags)
                               Dim volume = f.Data.Config(0).Aud_Vol
                               f.Data.Config(0).Aud_Vol = 42
                               MRM_Database.Save_Database()
                               MRM_Database.Load_Database()
                               Assert.Equal(1, f.Data.Config.Count)
                               Assert.Equal(42, CInt(f.Data.Config(0).Aud_Vol))
                               f.Data.Config(0).Aud_Vol = volume
                               Assert.Contains(DateTime.Now.Year.ToString, f.Label_Day.Text)
                               Assert.True(f.cb_soundcards.Items.Count >= 2)
                           End Sub)
    End Sub

    <Fact>
    Public Sub Une_carte_son_absente_fait_echouer_le_demarrage_audio_avec_son_message()
        Programme.Executer(Sub()
                               Dim f = Programme.Principale
                               Dim carte = f.Data.Config(0).Conf_Soundcard
                               f.Data.Config(0).Conf_Soundcard = 7
                               Try
                                   Assert.Equal("La librairie audio n'a pas pu s'initialiser correctement.", Programme.Appeler(f, "Init_Bass"))
                               Finally
                                   f.Data.Config(0).Conf_Soundcard = carte
                               End Try
                           End Sub)
    End Sub

    <Fact>
    Public Sub L_argument_startaudio_demande_la_lecture_au_demarrage()
        Dim appli As New Global.MyRadiomatisme.My.MyApplication
        appli.Startup(Nothing, New ApplicationServices.StartupEventArgs(New ObjectModel.ReadOnlyCollection(Of String)({"/STARTAUDIO"})))
        Assert.True(appli.StartAudio)
    End Sub

End Class
