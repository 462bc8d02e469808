''' <summary>
''' Avvio del programma: consegna al Menu le configurazioni, la licenza e la schermata di prova.
''' </summary>
Module Programma
    <STAThread()>
    Sub Main()
        Windows.Forms.Application.Run(New Menu With {
            .ConfigurazioniSoftware = New Configurazioni.ConfigurazioniSoftware(),
            .GestioneLicenza = New Configurazioni.Licenza(),
            .frmTrial = New Configurazioni.Avvio()})
    End Sub
End Module
