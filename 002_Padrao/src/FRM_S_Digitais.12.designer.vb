Partial Class FRM_S_Digitais
    Inherits System.Windows.Forms.Form

End Class
