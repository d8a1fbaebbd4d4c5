Public Class FRM_Provisorio

    ''' <summary>
    ''' Designer-built alarm window; InitializeComponent must run before any control is used.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
End Class
