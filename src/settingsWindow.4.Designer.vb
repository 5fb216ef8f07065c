Partial Class settingsWindow
    Inherits System.Windows.Forms.Form

End Class
