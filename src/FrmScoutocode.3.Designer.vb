Partial Class FrmScoutocode
    Inherits System.Windows.Forms.Form

End Class
