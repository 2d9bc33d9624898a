Imports System.Threading
Imports MyRadiomatisme

Public Class DemarrageTests

    <Fact>
    Public Sub Le_demarrage_cree_la_base_puis_la_relit()
        Programme.Executer(Sub()
                               Dim f = Programme.Principale
                               ' Startup must already have written the database file into the
                               ' program folder before the form reaches the test.
                               Assert.True(File.Exists(Path.Combine(Programme.Dossier, "Database", "Database.mrm")))
                               ' La sauvegarde du jour est la base telle que le démarrage l'a créée.
                               Dim sauvegarde As New Dts_Config
                               ' Single fails unless exactly one dated backup exists. IgnoreSchema
                               ' reads only the data rows into the typed dataset.
                               sauvegarde.ReadXml(Directory.GetFiles(Path.Combine(Programme.Dossier, "Database Save"), "Database_*.mrm").Single, XmlReadMode.IgnoreSchema)
                               Assert.Equal(1, sauvegarde.Config.Count)
                               ' These are first-run defaults: volume 90 and an export template
                               ' with artist and title placeholders.
                               Assert.Equal(90, CInt(sauvegarde.Config(0).Aud_Vol))
                               Assert.Equal("{{ARTISTE}} - {{TITRE}}", sauvegarde.Config(0).Export_Tags)
                               Dim volume = f.Data.Config(0).Aud_Vol
                               ' Round trip: the changed volume must survive Save_Database then
                               ' Load_Database, and the reload must still leave a single Config
                               ' row rather than adding one.
                               f.Data.Config(0).Aud_Vol = 42
                               MRM_Database.Save_Database()
                               MRM_Database.Load_Database()
                               Assert.Equal(1, f.Data.Config.Count)
                               Assert.Equal(42, CInt(f.Data.Config(0).Aud_Vol))
                               ' Puts the shared form's volume back in memory so later tests see
                               ' the original value.
                               f.Data.Config(0).Aud_Vol = volume
                               Assert.Contains(DateTime.Now.Year.ToString, f.Label_Day.Text)
                               ' The sound card list must offer at least two entries.
                               Assert.True(f.cb_soundcards.Items.Count >= 2)
                           End Sub)
    End Sub

    <Fact>
    Public Sub Une_carte_son_absente_fait_echouer_le_demarrage_audio_avec_son_message()
        Programme.Executer(Sub()
                               Dim f = Programme.Principale
                               Dim carte = f.Data.Config(0).Conf_Soundcard
                               ' Index 7 is expected to match no installed device, so Init_Bass
                               ' must return its error text. Finally restores the configured card
                               ' even when the assertion fails.
                               f.Data.Config(0).Conf_Soundcard = 7
                               Try
                                   Assert.Equal("La librairie audio n'a pas pu s'initialiser correctement.", Programme.Appeler(f, "Init_Bass"))
                               Finally
                                   f.Data.Config(0).Conf_Soundcard = carte
                               End Try
                           End Sub)
    End Sub

    <Fact>
    Public Sub Une_base_illisible_arrete_le_demarrage_sans_etre_ecrasee()
        ' Le programme copié dans un dossier à part, avec une base abîmée et un dossier de mise à jour
        ' où rien n'écoute.
        Dim dossier = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mrm_base_" & Guid.NewGuid.ToString("N"))).FullName
        ' The exe and every DLL are copied so the second instance works on its own database
        ' folder, apart from the test's.
        For Each fichier In Directory.GetFiles(Programme.Dossier, "*.dll").Append(Path.Combine(Programme.Dossier, "MyRadiomatisme.exe"))
            File.Copy(fichier, Path.Combine(dossier, Path.GetFileName(fichier)))
        Next
        ' The update address in the copied config is pointed at a free local port, so the started
        ' copy finds no server there.
        File.WriteAllText(Path.Combine(dossier, "MyRadiomatisme.exe.config"), File.ReadAllText(Path.Combine(Programme.Dossier, "MyRadiomatisme.exe.config")).Replace("http://downloads.example/", "http://localhost:" & Programme.PortLibre() & "/"))
        Dim base = Path.Combine(dossier, "Database", "Database.mrm")
        Directory.CreateDirectory(Path.GetDirectoryName(base))
        ' This is truncated XML of 31 characters that cannot be parsed; its length is what the
        ' loop below watches.
        File.WriteAllText(base, "<Dts_Config><Config><Aud_Vol>42")
        Using programme = Process.Start(New ProcessStartInfo("mono", "MyRadiomatisme.exe") With {.WorkingDirectory = dossier, .UseShellExecute = False})
            Try
                ' Le programme s'arrête sur la fenêtre « Redémarrer / Quitter » : la base reste telle quelle.
                Dim fin = Date.Now.AddSeconds(8)
                ' Waits up to 8 seconds, leaving early only if the file's length changes, which
                ' would mean the program rewrote it.
                Do While Date.Now < fin AndAlso File.ReadAllText(base).Length = 31
                    Thread.Sleep(200)
                Loop
                Assert.False(programme.HasExited)
                Assert.Equal("<Dts_Config><Config><Aud_Vol>42", File.ReadAllText(base))
                ' A missing backup folder shows that startup stopped before the daily save step.
                Assert.False(Directory.Exists(Path.Combine(dossier, "Database Save")))
            Finally
                ' Kill then WaitForExit, so the copied files are no longer in use when the folder
                ' is deleted.
                programme.Kill()
                programme.WaitForExit()
                Directory.Delete(dossier, True)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub L_argument_startaudio_demande_la_lecture_au_demarrage()
        Dim appli As New Global.MyRadiomatisme.My.MyApplication
        ' Startup is called directly with no sender; the /STARTAUDIO argument alone must set
        ' StartAudio.
        appli.Startup(Nothing, New ApplicationServices.StartupEventArgs(New ObjectModel.ReadOnlyCollection(Of String)({"/STARTAUDIO"})))
        Assert.True(appli.StartAudio)
    End Sub

End Class
