Partial Class T3GTweak
    Inherits System.Windows.Forms.Form

    Public WithEvents btnHUDColor2 As System.Windows.Forms.Button
    Public WithEvents btnBtnColorPressed As System.Windows.Forms.Button
End Class
