Partial Class HowlingAbyss
    Inherits System.Windows.Forms.Form

End Class
