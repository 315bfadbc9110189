Partial Class SummonersRift
    Inherits System.Windows.Forms.Form

End Class
