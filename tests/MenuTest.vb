''' <summary>
''' Starts the program through its entry point and checks that Main hands the Menu its settings,
''' licence and trial form. Application.Run blocks until the form closes, so an Idle handler finds
''' the Menu, saves its picMsgAssistenza image and closes it so Run can return.
''' </summary>
Public Class MenuTest
    <Fact>
    Public Sub AvvioConsegnaAlMenuConfigurazioniLicenzaEProva()
        Dim menu As flin4time.Menu = Nothing
        Dim immagine As Drawing.Image = Nothing
        Dim chiudi As EventHandler =
            Sub(mittente, e)
                menu = Windows.Forms.Application.OpenForms.OfType(Of flin4time.Menu)().FirstOrDefault()
                ' Idle can fire before the Menu is listed among open forms; returning waits for a
                ' later Idle.
                If menu Is Nothing Then Return
                immagine = TryCast(menu.Controls("picMsgAssistenza"), Windows.Forms.PictureBox)?.Image
                menu.Close()
            End Sub
        AddHandler Windows.Forms.Application.Idle, chiudi
        Try
            GetType(flin4time.Menu).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Finally
            RemoveHandler Windows.Forms.Application.Idle, chiudi
        End Try
        Assert.NotNull(menu.ConfigurazioniSoftware)
        Assert.NotNull(menu.GestioneLicenza)
        Assert.NotNull(menu.frmTrial)
        Assert.NotNull(immagine)
    End Sub
End Class
