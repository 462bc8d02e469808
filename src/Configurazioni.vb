Namespace Global.Configurazioni
    ''' <summary>
    ''' Adds no members, so it behaves exactly like a Form.
    ''' </summary>
    Public Class MyForm
        Inherits System.Windows.Forms.Form
    End Class

    Public Class MyButton
        Inherits System.Windows.Forms.Button
    End Class

    Public Class MyLabel
        Inherits System.Windows.Forms.Label
    End Class

    Public Class MyLinkLabel
        Inherits System.Windows.Forms.LinkLabel
    End Class

    ''' <summary>
    ''' Being a Form through MyForm, Avvio can be handed to the Menu as its trial screen.
    ''' </summary>
    Public Class Avvio
        Inherits MyForm
    End Class

    Public Class ConfigurazioniSoftware
    End Class

    Public Class Licenza
    End Class

    Public Class OrariConfigurazione
    End Class

    Public Class Dipendenti
    End Class
End Namespace
