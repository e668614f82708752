Partial Class T3GTweak
    Inherits System.Windows.Forms.Form

End Class
