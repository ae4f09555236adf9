<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formAttiva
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formAttiva))
        Me.txtCodicePersonale = New System.Windows.Forms.TextBox
        Me.lblCodicePersonale = New System.Windows.Forms.Label
        Me.lblCodiceAttivazione = New System.Windows.Forms.Label
        Me.txtCodiceAttivazione = New System.Windows.Forms.TextBox
        Me.btnAttiva = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtCodicePersonale
        '
        Me.txtCodicePersonale.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodicePersonale.Location = New System.Drawing.Point(16, 34)
        Me.txtCodicePersonale.Name = "txtCodicePersonale"
        Me.txtCodicePersonale.ReadOnly = True
        Me.txtCodicePersonale.Size = New System.Drawing.Size(321, 29)
        Me.txtCodicePersonale.TabIndex = 0
        '
        'lblCodicePersonale
        '
        Me.lblCodicePersonale.AutoSize = True
        Me.lblCodicePersonale.BackColor = System.Drawing.Color.Black
        Me.lblCodicePersonale.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodicePersonale.ForeColor = System.Drawing.Color.White
        Me.lblCodicePersonale.Location = New System.Drawing.Point(12, 9)
        Me.lblCodicePersonale.Name = "lblCodicePersonale"
        Me.lblCodicePersonale.Size = New System.Drawing.Size(181, 22)
        Me.lblCodicePersonale.TabIndex = 1
        Me.lblCodicePersonale.Text = "Codice Personale:"
        '
        'lblCodiceAttivazione
        '
        Me.lblCodiceAttivazione.AutoSize = True
        Me.lblCodiceAttivazione.BackColor = System.Drawing.Color.Black
        Me.lblCodiceAttivazione.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodiceAttivazione.ForeColor = System.Drawing.Color.White
        Me.lblCodiceAttivazione.Location = New System.Drawing.Point(12, 82)
        Me.lblCodiceAttivazione.Name = "lblCodiceAttivazione"
        Me.lblCodiceAttivazione.Size = New System.Drawing.Size(189, 22)
        Me.lblCodiceAttivazione.TabIndex = 2
        Me.lblCodiceAttivazione.Text = "Codice Attivazione:"
        '
        'txtCodiceAttivazione
        '
        Me.txtCodiceAttivazione.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodiceAttivazione.Location = New System.Drawing.Point(16, 107)
        Me.txtCodiceAttivazione.Name = "txtCodiceAttivazione"
        Me.txtCodiceAttivazione.Size = New System.Drawing.Size(321, 29)
        Me.txtCodiceAttivazione.TabIndex = 3
        '
        'btnAttiva
        '
        Me.btnAttiva.Location = New System.Drawing.Point(16, 177)
        Me.btnAttiva.Name = "btnAttiva"
        Me.btnAttiva.Size = New System.Drawing.Size(324, 29)
        Me.btnAttiva.TabIndex = 4
        Me.btnAttiva.Text = "ATTIVA"
        Me.btnAttiva.UseVisualStyleBackColor = True
        '
        'formAttiva
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(352, 230)
        Me.Controls.Add(Me.btnAttiva)
        Me.Controls.Add(Me.txtCodiceAttivazione)
        Me.Controls.Add(Me.lblCodiceAttivazione)
        Me.Controls.Add(Me.lblCodicePersonale)
        Me.Controls.Add(Me.txtCodicePersonale)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "formAttiva"
        Me.Text = "  Radio Test v1.0 - Demo Version"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCodicePersonale As System.Windows.Forms.TextBox
    Friend WithEvents lblCodicePersonale As System.Windows.Forms.Label
    Friend WithEvents lblCodiceAttivazione As System.Windows.Forms.Label
    Friend WithEvents txtCodiceAttivazione As System.Windows.Forms.TextBox
    Friend WithEvents btnAttiva As System.Windows.Forms.Button
End Class
