Partial Class Frm_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Timer_Rotation As System.Windows.Forms.Timer
    Friend WithEvents Timer_InfosDiffusion As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cartouche8 As System.Windows.Forms.Panel
    Friend WithEvents Temps_Cart8 As System.Windows.Forms.Label
    Friend WithEvents Titre_Cart8 As System.Windows.Forms.Label
    Friend WithEvents Cartouche11 As System.Windows.Forms.Panel
    Friend WithEvents Temps_Cart11 As System.Windows.Forms.Label
    Friend WithEvents Titre_Cart11 As System.Windows.Forms.Label
    Friend WithEvents Cartouche10 As System.Windows.Forms.Panel
    Friend WithEvents Temps_Cart10 As System.Windows.Forms.Label
    Friend WithEvents Titre_Cart10 As System.Windows.Forms.Label
    Friend WithEvents Cartouche9 As System.Windows.Forms.Panel
    Friend WithEvents Temps_Cart9 As System.Windows.Forms.Label
    Friend WithEvents Titre_Cart9 As System.Windows.Forms.Label
    Friend WithEvents Cartouche12 As System.Windows.Forms.Panel
    Friend WithEvents Temps_Cart12 As System.Windows.Forms.Label
    Friend WithEvents Titre_Cart12 As System.Windows.Forms.Label
    Friend WithEvents Cartouche7 As System.Windows.Forms.Panel
    Friend WithEvents Temps_Cart7 As System.Windows.Forms.Label
    Friend WithEvents Titre_Cart7 As System.Windows.Forms.Label
    Friend WithEvents Cartouche1 As System.Windows.Forms.Panel
    Friend WithEvents Temps_Cart1 As System.Windows.Forms.Label
    Friend WithEvents Titre_Cart1 As System.Windows.Forms.Label
    Friend WithEvents Cartouche2 As System.Windows.Forms.Panel
    Friend WithEvents Temps_Cart2 As System.Windows.Forms.Label
    Friend WithEvents Titre_Cart2 As System.Windows.Forms.Label
    Friend WithEvents Cartouche4 As System.Windows.Forms.Panel
    Friend WithEvents Temps_Cart4 As System.Windows.Forms.Label
    Friend WithEvents Titre_Cart4 As System.Windows.Forms.Label
    Friend WithEvents Cartouche3 As System.Windows.Forms.Panel
    Friend WithEvents Temps_Cart3 As System.Windows.Forms.Label
End Class
