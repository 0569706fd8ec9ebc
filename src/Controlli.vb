' Controlli personalizzati delle pagine della procedura guidata.

Public Class DratefenGroupBox
    Inherits Controlli.DratefenGroupBox
End Class

Public Class DratefenTabControl
    Inherits TabControl
End Class

Public Class DratefenTabPage
    Inherits TabPage
End Class

Public Class DratefenTrackBar
    Inherits TrackBar
End Class
