Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBoxEsegueAzioneVRete As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEsegueAzioneVReteR As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInviaSMSVrete As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInviaSMSVreteR As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label490 As System.Windows.Forms.Label
    Friend WithEvents pBar33 As System.Windows.Forms.ProgressBar
End Class
