''' <summary>
''' Fenêtre d'attente affichée pendant le chargement de Frm_Main : lblState dit l'étape en cours
''' et pbProgress avance de 0 à 100.
''' </summary>
Public Class Frm_Initialisation

End Class
