Partial Public Class Spyder_game
    Inherits System.Windows.Forms.Form

End Class
