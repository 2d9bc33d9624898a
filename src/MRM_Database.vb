Module MRM_Database

    Dim DatabaseFilePath As String = Application.StartupPath & "\Database\Database.mrm"
    Dim DatabasePath As String = System.IO.Path.GetDirectoryName(DatabaseFilePath)

    Sub Verify_Database()
        'Vérifie que la base de données soit existante, sinon la crée
        Try
            If Not IO.Directory.Exists(DatabasePath) Then
                System.IO.Directory.CreateDirectory(DatabasePath)
            End If
        Catch
            ' A failure shows a message and writes nothing; the failed load that follows stops the
            ' start.
            MessageBox.Show("Impossible de créer la base de données.")
            Exit Sub
        End Try

        ' First run: one default Config row is written so Load_Database finds a file to read.
        If Not System.IO.File.Exists(DatabaseFilePath) Then
            Frm_Main.Data.Config.AddConfigRow(False, False, 90, 35, 3, 0, True, 1, 0.5D, 5, "Aucune", False, "", False, "", "{{ARTISTE}} - {{TITRE}}", False, "", "", "", "", vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf)
            Frm_Main.Data.WriteXml(DatabaseFilePath, XmlWriteMode.IgnoreSchema)
        End If
    End Sub

    Sub Load_Database()
        Frm_Main.Data.Clear()
        Frm_Main.Data.ReadXml(DatabaseFilePath, XmlReadMode.IgnoreSchema)
    End Sub

    Sub Save_Database()
        Frm_Main.Data.WriteXml(DatabaseFilePath, XmlWriteMode.IgnoreSchema)
    End Sub

    ''' <summary>
    ''' Saving right after Clear overwrites the file with an empty dataset.
    ''' </summary>
    Sub Clear_Database()
        Frm_Main.Data.Clear()
        Save_Database()
    End Sub

End Module
