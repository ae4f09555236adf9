<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formMenu
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formMenu))
        Me.lblTitolo = New System.Windows.Forms.Label
        Me.btnTest = New System.Windows.Forms.Button
        Me.lblSottoTitolo = New System.Windows.Forms.Label
        Me.lnkSito = New System.Windows.Forms.LinkLabel
        Me.lblIndirizzamentoSito = New System.Windows.Forms.Label
        Me.btnEsci = New System.Windows.Forms.Button
        Me.btnRegistra = New System.Windows.Forms.Button
        Me.btnStampaTest = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblTitolo
        '
        Me.lblTitolo.AutoSize = True
        Me.lblTitolo.BackColor = System.Drawing.Color.Transparent
        Me.lblTitolo.Font = New System.Drawing.Font("Arial Black", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitolo.ForeColor = System.Drawing.Color.Red
        Me.lblTitolo.Location = New System.Drawing.Point(249, 31)
        Me.lblTitolo.Name = "lblTitolo"
        Me.lblTitolo.Size = New System.Drawing.Size(339, 52)
        Me.lblTitolo.TabIndex = 0
        Me.lblTitolo.Text = "Radio Test v1.0"
        '
        'btnTest
        '
        Me.btnTest.BackColor = System.Drawing.Color.Transparent
        Me.btnTest.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTest.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTest.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.btnTest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTest.ForeColor = System.Drawing.Color.White
        Me.btnTest.Image = My.Resources.Resources.Control_Panel
        Me.btnTest.Location = New System.Drawing.Point(34, 171)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(264, 102)
        Me.btnTest.TabIndex = 1
        Me.btnTest.Text = "Test Elettronico"
        Me.btnTest.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnTest.UseVisualStyleBackColor = False
        '
        'lblSottoTitolo
        '
        Me.lblSottoTitolo.AutoSize = True
        Me.lblSottoTitolo.BackColor = System.Drawing.Color.Transparent
        Me.lblSottoTitolo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSottoTitolo.ForeColor = System.Drawing.Color.White
        Me.lblSottoTitolo.Location = New System.Drawing.Point(274, 83)
        Me.lblSottoTitolo.Name = "lblSottoTitolo"
        Me.lblSottoTitolo.Size = New System.Drawing.Size(281, 14)
        Me.lblSottoTitolo.TabIndex = 3
        Me.lblSottoTitolo.Text = "Software per la preparazione all'esame da Radioamatore"
        '
        'lnkSito
        '
        Me.lnkSito.AutoSize = True
        Me.lnkSito.BackColor = System.Drawing.Color.Transparent
        Me.lnkSito.LinkColor = System.Drawing.Color.Red
        Me.lnkSito.Location = New System.Drawing.Point(358, 423)
        Me.lnkSito.Name = "lnkSito"
        Me.lnkSito.Size = New System.Drawing.Size(107, 13)
        Me.lnkSito.TabIndex = 4
        Me.lnkSito.TabStop = True
        Me.lnkSito.Text = "www.radioesame.example"
        Me.lnkSito.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'lblIndirizzamentoSito
        '
        Me.lblIndirizzamentoSito.AutoSize = True
        Me.lblIndirizzamentoSito.BackColor = System.Drawing.Color.Transparent
        Me.lblIndirizzamentoSito.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIndirizzamentoSito.ForeColor = System.Drawing.Color.White
        Me.lblIndirizzamentoSito.Location = New System.Drawing.Point(178, 422)
        Me.lblIndirizzamentoSito.Name = "lblIndirizzamentoSito"
        Me.lblIndirizzamentoSito.Size = New System.Drawing.Size(183, 14)
        Me.lblIndirizzamentoSito.TabIndex = 5
        Me.lblIndirizzamentoSito.Text = "Per la versione completa visita il sito:"
        '
        'btnEsci
        '
        Me.btnEsci.BackColor = System.Drawing.Color.Transparent
        Me.btnEsci.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnEsci.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnEsci.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.btnEsci.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEsci.ForeColor = System.Drawing.Color.White
        Me.btnEsci.Image = My.Resources.Resources._esci
        Me.btnEsci.Location = New System.Drawing.Point(34, 300)
        Me.btnEsci.Name = "btnEsci"
        Me.btnEsci.Size = New System.Drawing.Size(264, 102)
        Me.btnEsci.TabIndex = 3
        Me.btnEsci.Text = "Esci"
        Me.btnEsci.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnEsci.UseVisualStyleBackColor = False
        '
        'btnRegistra
        '
        Me.btnRegistra.BackColor = System.Drawing.Color.Transparent
        Me.btnRegistra.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnRegistra.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnRegistra.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.btnRegistra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRegistra.ForeColor = System.Drawing.Color.White
        Me.btnRegistra.Image = My.Resources.Resources.Security1
        Me.btnRegistra.Location = New System.Drawing.Point(337, 300)
        Me.btnRegistra.Name = "btnRegistra"
        Me.btnRegistra.Size = New System.Drawing.Size(264, 102)
        Me.btnRegistra.TabIndex = 6
        Me.btnRegistra.Text = "Registra"
        Me.btnRegistra.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnRegistra.UseVisualStyleBackColor = False
        '
        'btnStampaTest
        '
        Me.btnStampaTest.BackColor = System.Drawing.Color.Transparent
        Me.btnStampaTest.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnStampaTest.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnStampaTest.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.btnStampaTest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStampaTest.ForeColor = System.Drawing.Color.White
        Me.btnStampaTest.Image = My.Resources.Resources.Printer_Text
        Me.btnStampaTest.Location = New System.Drawing.Point(337, 171)
        Me.btnStampaTest.Name = "btnStampaTest"
        Me.btnStampaTest.Size = New System.Drawing.Size(264, 102)
        Me.btnStampaTest.TabIndex = 2
        Me.btnStampaTest.Text = "Stampa Test"
        Me.btnStampaTest.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnStampaTest.UseVisualStyleBackColor = False
        '
        'formMenu
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(632, 446)
        Me.Controls.Add(Me.btnRegistra)
        Me.Controls.Add(Me.btnEsci)
        Me.Controls.Add(Me.btnStampaTest)
        Me.Controls.Add(Me.lblIndirizzamentoSito)
        Me.Controls.Add(Me.lnkSito)
        Me.Controls.Add(Me.lblSottoTitolo)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.lblTitolo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "formMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Radio Test v1.0 - Demo Version"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitolo As System.Windows.Forms.Label
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents lblSottoTitolo As System.Windows.Forms.Label
    Friend WithEvents lnkSito As System.Windows.Forms.LinkLabel
    Friend WithEvents lblIndirizzamentoSito As System.Windows.Forms.Label
    Friend WithEvents btnEsci As System.Windows.Forms.Button
    Friend WithEvents btnRegistra As System.Windows.Forms.Button
    Friend WithEvents btnStampaTest As System.Windows.Forms.Button

End Class
