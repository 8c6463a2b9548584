Partial Class Frm_GensState
    Inherits System.Windows.Forms.Form

End Class
