Partial Class Frm_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents Titre_Cart3 As System.Windows.Forms.Label
    Friend WithEvents Cartouche5 As System.Windows.Forms.Panel
    Friend WithEvents Temps_Cart5 As System.Windows.Forms.Label
    Friend WithEvents Titre_Cart5 As System.Windows.Forms.Label
    Friend WithEvents Cartouche6 As System.Windows.Forms.Panel
    Friend WithEvents Temps_Cart6 As System.Windows.Forms.Label
    Friend WithEvents Titre_Cart6 As System.Windows.Forms.Label
    Friend WithEvents Timer_Events As System.Windows.Forms.Timer
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lbl_statut As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents lb_played As System.Windows.Forms.ListBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents RaccourcisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LectureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModulesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaseDeDonnéesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RotationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiffusionSurInternetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EvènementsHorairesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlagesDePublicitéToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlaylistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjouterFichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjouterFluxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupprimerFichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DescendreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccèsRapideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CartoucheurToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EvènementsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CartoucheurToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViderCart1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViderCart2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViderCart3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViderCart4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViderCart5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViderCart6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViderCart7 As System.Windows.Forms.ToolStripMenuItem

End Class
