Partial Class BasicCalc
    Inherits System.Windows.Forms.Form

End Class
