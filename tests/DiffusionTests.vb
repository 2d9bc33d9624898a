Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports MyRadiomatisme

Public Class DiffusionTests

    ''' <summary>Un serveur Icecast réduit, sur la boucle locale : répond 200 à SOURCE et aux titres, et garde ce qu'il reçoit.</summary>
    Private Class FauxIcecast
        ''' <summary>
        ''' Port 0 lets the system pick a free loopback port, which Port reads back after Start.
        ''' </summary>
        Private ReadOnly ecoute As New TcpListener(IPAddress.Loopback, 0)
        ''' <summary>
        ''' These fields are written by handler threads and read by the test: the SOURCE request
        ''' header, the count of audio bytes received, and whether the source connection ended.
        ''' </summary>
        Public Source As String = "", Octets As Long, Fermee As Boolean
        Public ReadOnly Titres As New List(Of String)

        Public Sub New()
            ecoute.Start()
            ' Accept loop: each client is served on its own background thread. When Arreter stops
            ' the listener, AcceptTcpClient throws and the empty Catch ends the loop quietly.
            ' Background threads do not keep the test process alive.
            Dim accueil As New Thread(Sub()
                                          Try
                                              Do
                                                  Dim client = ecoute.AcceptTcpClient()
                                                  Dim t As New Thread(Sub() Servir(client)) With {.IsBackground = True}
                                                  t.Start()
                                              Loop
                                          Catch
                                          End Try
                                      End Sub) With {.IsBackground = True}
            accueil.Start()
        End Sub

        Public ReadOnly Property Port As Integer
            Get
                Return CType(ecoute.LocalEndpoint, IPEndPoint).Port
            End Get
        End Property

        Public Sub Arreter()
            ecoute.Stop()
        End Sub

        Private Sub Servir(ByVal client As TcpClient)
            Dim entete = ""
            Try
                Dim flux = client.GetStream()
                ' Reads one byte at a time until the blank line that ends the HTTP header. A
                ' closed connection (-1) returns early, and the Finally still closes the client.
                Do While Not entete.EndsWith(vbCrLf & vbCrLf)
                    Dim b = flux.ReadByte()
                    If b < 0 Then Return
                    entete &= ChrW(b)
                Loop
                ' Every request gets the same 200 reply before its kind is checked, so both the
                ' audio source and the title updates see success.
                Dim reponse = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & vbCrLf)
                flux.Write(reponse, 0, reponse.Length)
                ' A SOURCE request carries the audio. Bytes are counted until Read returns 0, when
                ' the encoder closes the connection.
                If entete.StartsWith("SOURCE") Then
                    Source = entete
                    Dim tampon(4095) As Byte, n As Integer
                    Do
                        n = flux.Read(tampon, 0, tampon.Length)
                        Octets += n
                    Loop While n > 0
                Else
                    ' Title requests arrive on separate threads, hence the lock. The second
                    ' space-separated token of the request line is the path with its query,
                    ' unescaped so the test can match readable text.
                    SyncLock Titres
                        Titres.Add(Uri.UnescapeDataString(entete.Split(" "c)(1)))
                    End SyncLock
                End If
            Catch
            Finally
                ' Fermee is set only for the source connection, whether it ended normally or by an
                ' exception, so the test can see the stream being stopped.
                If entete.StartsWith("SOURCE") Then Fermee = True
                client.Close()
            End Try
        End Sub
    End Class

    ''' <summary>Ouvre la fenêtre par le bouton du programme, y ajoute une ligne Icecast vers localhost:port et la sélectionne.</summary>
    Private Function OuvrirAvecUneLigne(ByVal port As Integer) As Frm_Diffusion
        ' The encoder executable must exist at this path; when it is missing, it is created as a
        ' symbolic link to /usr/bin/lame.
        Dim lame = Path.Combine(Programme.Dossier, "Encodeurs", "lame.exe")
        If Not File.Exists(lame) Then
            Directory.CreateDirectory(Path.GetDirectoryName(lame))
            Process.Start("ln", "-sf /usr/bin/lame """ & lame & """").WaitForExit()
        End If
        ' Button6 on the main form opens the broadcast window, and Button1 there adds an encoder
        ' row.
        Programme.Principale.Button6.PerformClick()
        Dim diff = Global.MyRadiomatisme.My.MyProject.Forms.Frm_Diffusion
        diff.Button1.PerformClick()
        ' Selecting a cell of the last row makes the newly added line the one the text fields
        ' below describe.
        diff.dgv_encodeurs.CurrentCell = diff.dgv_encodeurs.Rows(diff.dgv_encodeurs.Rows.Count - 1).Cells(1)
        diff.rb_icecast.Checked = True
        diff.txtAdresse.Text = "localhost"
        ' The Integer port is turned into text by this assignment.
        diff.txtPort.Text = port
        diff.txtMDP.Text = "secret"
        diff.txtMount.Text = "/essai"
        diff.txtNom.Text = "Radio Essai"
        Return diff
    End Function

    <Fact>
    Public Sub Une_ligne_lancee_depuis_la_fenetre_envoie_le_son_et_les_titres_alternes_a_Icecast()
        Dim serveur As New FauxIcecast
        Programme.Executer(Sub()
                               Dim f = Programme.Principale
                               ' Lecture arrêtée, et une fin lointaine (cellule 8) : l'enchaînement laisse en place la
                               ' ligne « en onde » posée ici.
                               f.Button2.PerformClick()
                               Dim diff = OuvrirAvecUneLigne(serveur.Port)
                               Dim ancienne = f.currentRow(f.currentChannel)
                               Dim enOnde As New DataGridViewRow
                               ' Cells follow the playlist layout: title, artist and album, then
                               ' flags and markers. 3600 in cell 8 puts the end an hour away, and
                               ' cell 11 holds the file path.
                               enOnde.CreateCells(f.playlist, "Titre Essai", "Artiste Essai", "Album Essai", "", "", False, False, 0, 3600, 0, "", "essai.wav")
                               ' The previous current row is kept in ancienne and restored in
                               ' Finally, because the form is shared with other tests.
                               f.currentRow(f.currentChannel) = enOnde
                               Try
                                   diff.Button4.PerformClick()
                                   Assert.Equal("Arrêter la diffusion", diff.Button4.Text)
                                   Assert.Equal("Diffusion en cours. 1 encodeur actif", f.lbl_diffuse.Text)
                                   ' Triggers a title update by hand, using the first title state.
                                   f.MAJ_Diffusion(Frm_Main.DIFFUSION_STATE.DIFFUSION_TITLE_1, True)
                                   Programme.Attendre(1500)
                                   Assert.StartsWith("SOURCE /essai HTTP/1.0", serveur.Source)
                                   ' The expected credentials are Basic authentication for user
                                   ' source with the password typed in the form, encoded as UTF-8
                                   ' then Base64.
                                   Assert.Contains("Authorization: Basic " & Convert.ToBase64String(Text.Encoding.UTF8.GetBytes("source:secret")), serveur.Source)
                                   Assert.Contains("ice-name: Radio Essai", serveur.Source)
                                   Assert.True(serveur.Octets > 1000, "son reçu : " & serveur.Octets & " octets")
                                   Dim titres = String.Join(vbLf, serveur.Titres)
                                   ' Titles alternate between the station announcement and either
                                   ' the current artist - title or an A suivre line, all sent for
                                   ' the /essai mount.
                                   Assert.Contains("mount=/essai&mode=updinfo&song=Vous écoutez Radio Essai&", titres)
                                   Assert.True(titres.Contains("song=Artiste Essai - Titre Essai&") AndAlso titres.Contains("song=A suivre : "), titres)
                                   diff.Button4.PerformClick()
                                   Programme.Attendre(500)
                                   ' Stopping the broadcast must close the SOURCE connection,
                                   ' which the fake server records in Fermee.
                                   Assert.True(serveur.Fermee)
                                   Assert.Equal("Lancer la diffusion", diff.Button4.Text)
                                   Assert.Equal("My Radiomatisme ne diffuse pas sur Internet.", f.lbl_diffuse.Text)
                               Finally
                                   f.currentRow(f.currentChannel) = ancienne
                                   ' Button2 closes the broadcast window, and Arreter stops the
                                   ' listener, which ends its accept thread.
                                   diff.Button2.PerformClick()
                                   serveur.Arreter()
                               End Try
                           End Sub)
    End Sub

    <Fact>
    Public Sub Sans_serveur_la_ligne_reste_arretee_avec_la_raison()
        ' A free port with nothing listening, so the encoder's connection is refused.
        Dim port = Programme.PortLibre()
        Programme.Executer(Sub()
                               Dim f = Programme.Principale
                               Dim diff = OuvrirAvecUneLigne(port)
                               Dim ligne = diff.dgv_encodeurs.SelectedRows(0).Index
                               ' Start_Encodeur annonce l'échec par une boîte modale : la minuterie la ferme.
                               Dim boites = 0
                               Using fermeture As New Windows.Forms.Timer With {.Interval = 200}
                                   AddHandler fermeture.Tick, Sub()
                                                                  ' Only open forms whose type name contains
                                                                  ' MessageBox are closed, which leaves the broadcast
                                                                  ' window open.
                                                                  For Each boite In Application.OpenForms.OfType(Of Form).Where(Function(x) x.GetType.Name.Contains("MessageBox")).ToList
                                                                      boites += 1
                                                                      boite.Close()
                                                                  Next
                                                              End Sub
                                   fermeture.Start()
                                   diff.Button4.PerformClick()
                                   ' Un port collé qui n'est pas un nombre : enregistré comme 0, et refusé au lancement.
                                   diff.txtPort.Text = "abc"
                                   diff.Button4.PerformClick()
                               End Using
                               Try
                                   ' Two boxes are expected: one for the refused connection, and
                                   ' one for port 0 refused at launch.
                                   Assert.Equal(2, boites)
                                   ' The non-numeric port text ends up stored as 0 in the encoder
                                   ' row.
                                   Assert.Equal(0, f.Data.Encodeurs(ligne).Enc_ServPort)
                                   Assert.False(f.broadcast(ligne).IsConnected)
                                   ' After both attempts, the refused-connection message can still
                                   ' be read from the server's LastErrorMessage.
                                   Assert.Contains("connexion refusée", f.broadcast(ligne).Server.LastErrorMessage)
                                   Assert.Equal("Lancer la diffusion", diff.Button4.Text)
                                   ' Panel1 stays enabled, so the settings can still be edited
                                   ' after the failure.
                                   Assert.True(diff.Panel1.Enabled)
                                   Assert.Equal("My Radiomatisme ne diffuse pas sur Internet.", f.lbl_diffuse.Text)
                               Finally
                                   diff.Button2.PerformClick()
                               End Try
                           End Sub)
    End Sub

End Class
