Public Class frmMain
    Inherits Form

    Public Settings As RaceTabSettings
    Public Meet As Meet
End Class
