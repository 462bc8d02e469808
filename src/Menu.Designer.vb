<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Menu
    Inherits Configurazioni.MyForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Menu))
        Me.picLogo = New Windows.Forms.PictureBox()
        Me.picMsgAssistenza = New Windows.Forms.PictureBox()
        CType(Me.picLogo, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMsgAssistenza, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picLogo
        '
        Me.picLogo.Location = New Drawing.Point(10, 8)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New Drawing.Size(163, 55)
        Me.picLogo.TabIndex = 6
        Me.picLogo.TabStop = False
        '
        'picMsgAssistenza
        '
        Me.picMsgAssistenza.Image = CType(resources.GetObject("picMsgAssistenza.Image"), Drawing.Image)
        Me.picMsgAssistenza.Location = New Drawing.Point(637, 799)
        Me.picMsgAssistenza.Name = "picMsgAssistenza"
        Me.picMsgAssistenza.Size = New Drawing.Size(197, 52)
        Me.picMsgAssistenza.SizeMode = Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMsgAssistenza.TabIndex = 55
        Me.picMsgAssistenza.TabStop = False
        Me.picMsgAssistenza.Visible = False
        '
        'Menu
        '
        Me.ClientSize = New Drawing.Size(1008, 596)
        Me.Controls.Add(Me.picMsgAssistenza)
        Me.Controls.Add(Me.picLogo)
        Me.Name = "Menu"
        Me.Text = ""
        CType(Me.picLogo, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMsgAssistenza, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents picLogo As Windows.Forms.PictureBox
    Friend WithEvents picMsgAssistenza As Windows.Forms.PictureBox
End Class
