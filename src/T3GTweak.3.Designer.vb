Partial Class T3GTweak
    Inherits System.Windows.Forms.Form

    Public WithEvents btnTxtColor As System.Windows.Forms.Button

End Class
