''' <summary>
''' Start-up notice shown while the databases come up. C_IHM closes it on the first screen refresh,
''' which comes after the connections are open.
''' </summary>
Public Class Frm_Inicio_Banco

    ''' <summary>
    ''' The notice holds no input, so it always validates. Mono does not implement
    ''' ContainerControl.Validate.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        Return True
    End Function
End Class
