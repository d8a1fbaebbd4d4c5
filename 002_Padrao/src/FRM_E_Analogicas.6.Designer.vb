Partial Class FRM_E_Analogicas
    Inherits System.Windows.Forms.Form

End Class
