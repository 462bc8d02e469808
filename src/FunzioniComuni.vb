Namespace Global.FunzioniComuni
    ''' <summary>
    ''' GestioneFiles and GestioneWeb declare no members, only default constructors.
    ''' </summary>
    Public Class GestioneFiles
    End Class

    Public Class GestioneWeb
    End Class
End Namespace
