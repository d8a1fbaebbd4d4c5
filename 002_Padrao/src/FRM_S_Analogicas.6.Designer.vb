Partial Class FRM_S_Analogicas
    Inherits System.Windows.Forms.Form

End Class
