Imports MyRadiomatisme

Public Class DemarrageTests

    <Fact>
    Public Sub Le_demarrage_cree_la_base_puis_la_relit()
        Programme.Executer(Sub()
                               Dim f = Programme.Principale
                               Dim fichier = Path.Combine(Programme.Dossier, "Database", "Database.mrm")
                               Assert.True(File.Exists(fichier))
                               Assert.Equal(1, f.Data.Config.Count)
                               Assert.Equal(90, CInt(f.Data.Config(0).Aud_Vol))
                               f.Data.Config(0).Aud_Vol = 42
                               MRM_Database.Save_Database()
                               MRM_Database.Load_Database()
                               Assert.Equal(1, f.Data.Config.Count)
                               Assert.Equal(42, CInt(f.Data.Config(0).Aud_Vol))
                               Assert.True(Directory.GetFiles(Path.Combine(Programme.Dossier, "Database Save"), "Database_*.mrm").Length > 0)
                               Assert.Contains(DateTime.Now.Year.ToString, f.Label_Day.Text)
                               Assert.True(f.cb_soundcards.Items.Count >= 2)
                           End Sub)
    End Sub

    <Fact>
    Public Sub L_argument_startaudio_demande_la_lecture_au_demarrage()
        Dim appli As New Global.MyRadiomatisme.My.MyApplication
        appli.Startup(Nothing, New ApplicationServices.StartupEventArgs(New ObjectModel.ReadOnlyCollection(Of String)({"/STARTAUDIO"})))
        Assert.True(appli.StartAudio)
    End Sub

End Class
