''' <summary>
''' Controlli del progetto usati dal designer di Procedura_guidata: stessi controlli di Windows
''' Forms sotto il nome Dratefen.
''' </summary>
Public Class DratefenTabControl
    Inherits TabControl
End Class

Public Class DratefenTabPage
    Inherits TabPage
End Class

Public Class DratefenGroupBox
    Inherits GroupBox
End Class

Public Class DratefenTrackBar
    Inherits TrackBar
End Class
