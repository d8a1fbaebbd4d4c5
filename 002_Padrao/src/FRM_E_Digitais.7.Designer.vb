Partial Class FRM_E_Digitais
    Inherits System.Windows.Forms.Form

End Class
