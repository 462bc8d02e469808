Imports Dipendenti
Imports FunzioniComuni
Imports Configurazioni
Imports Commesse
Imports Microsoft.Win32


Partial Public Class Menu
    Inherits Configurazioni.MyForm
    ''' <summary>
    ''' Public and settable, so the settings, licence and trial screen can be handed to the form
    ''' from outside it.
    ''' </summary>
    Public Property ConfigurazioniSoftware As ConfigurazioniSoftware
    Public Property GestioneLicenza As Licenza
    Public Property frmTrial As Avvio
    ''' <summary>
    ''' ReadOnly, so these references can be assigned only in a declaration or a constructor of this
    ''' class, though their members stay callable afterwards.
    ''' </summary>
    Private ReadOnly GestioneFile As GestioneFiles
    Private ReadOnly GestioneWeb As GestioneWeb
    ''' <summary>
    ''' Only the control references are fixed; each button's own properties can still change at run
    ''' time.
    ''' </summary>
    Private ReadOnly btnSkin As MyButton
    Private ReadOnly btnStampaPeriodico As MyButton
    Private ReadOnly btnPreselezionaCliente As MyButton
    Private ReadOnly btnGestioneImpegni As MyButton
    Private ReadOnly btnGestioneOrario As MyButton
    Private ReadOnly btnGestioneDipendenti As MyButton
    Private ReadOnly btnGestioneCommesse As MyButton
    Private ReadOnly btnApriContratti As MyButton
    Private ReadOnly btnCreareUnaNuovaAttivita As MyButton
    Private ReadOnly btnInviaOrari As MyButton
    Private ReadOnly btnStampaCartellino As MyButton
    Private ReadOnly btnImpostazioni As MyButton
    Private ReadOnly btnSoftware As MyButton
    Private ReadOnly lblStatoAttualmente As MyLabel
    Private ReadOnly llRegistrazione As MyLinkLabel
    Private ReadOnly llRichiediUpgrade As MyLinkLabel
    Private ReadOnly llAppunti As MyLinkLabel
    ''' <summary>
    ''' Unlike the fields above, these can be reassigned; until then VB starts them at False and
    ''' zero.
    ''' </summary>
    Private MenuVisibile As Boolean
    Private PosSinistraAttuale As Integer
    Private _fermaTimerTrial As Boolean
    Private _fermaControlloCaricamento As Boolean
    ''' <summary>
    ''' Typed OrariConfigurazione, so it is separate from the Licenza held in GestioneLicenza.
    ''' </summary>
    Private ReadOnly _licenza As OrariConfigurazione
    ''' <summary>
    ''' Qualified because the file also imports a Dipendenti namespace, which keeps the bare name
    ''' from being ambiguous.
    ''' </summary>
    Private ReadOnly _dipendenti As Configurazioni.Dipendenti
End Class
