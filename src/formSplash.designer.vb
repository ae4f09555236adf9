<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formSplash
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
    'Può essere modificata utilizzando Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formSplash))
        Me.lblTitolo = New System.Windows.Forms.Label()
        Me.lblSottoTitolo = New System.Windows.Forms.Label()
        Me.btnAvanti = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.lblSecondi = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblTitolo
        '
        Me.lblTitolo.BackColor = System.Drawing.Color.Transparent
        Me.lblTitolo.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitolo.ForeColor = System.Drawing.Color.Red
        Me.lblTitolo.Location = New System.Drawing.Point(12, 9)
        Me.lblTitolo.Name = "lblTitolo"
        Me.lblTitolo.Size = New System.Drawing.Size(300, 52)
        Me.lblTitolo.TabIndex = 0
        Me.lblTitolo.Text = "Radio Test v1.0"
        '
        'lblSottoTitolo
        '
        Me.lblSottoTitolo.AutoSize = True
        Me.lblSottoTitolo.BackColor = System.Drawing.Color.Transparent
        Me.lblSottoTitolo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSottoTitolo.ForeColor = System.Drawing.Color.White
        Me.lblSottoTitolo.Location = New System.Drawing.Point(17, 61)
        Me.lblSottoTitolo.Name = "lblSottoTitolo"
        Me.lblSottoTitolo.Size = New System.Drawing.Size(281, 14)
        Me.lblSottoTitolo.TabIndex = 4
        Me.lblSottoTitolo.Text = "Software per la preparazione all'esame da Radioamatore"
        '
        'btnAvanti
        '
        Me.btnAvanti.BackColor = System.Drawing.Color.Transparent
        Me.btnAvanti.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAvanti.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAvanti.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.btnAvanti.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAvanti.ForeColor = System.Drawing.Color.White
        Me.btnAvanti.Location = New System.Drawing.Point(15, 303)
        Me.btnAvanti.Name = "btnAvanti"
        Me.btnAvanti.Size = New System.Drawing.Size(297, 23)
        Me.btnAvanti.TabIndex = 5
        Me.btnAvanti.Text = "Prosegui.."
        Me.btnAvanti.UseVisualStyleBackColor = False
        Me.btnAvanti.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.Black
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RichTextBox1.DetectUrls = False
        Me.RichTextBox1.ForeColor = System.Drawing.Color.White
        Me.RichTextBox1.Location = New System.Drawing.Point(318, 9)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(182, 253)
        Me.RichTextBox1.TabIndex = 6
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'lblSecondi
        '
        Me.lblSecondi.BackColor = System.Drawing.Color.Transparent
        Me.lblSecondi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondi.ForeColor = System.Drawing.Color.White
        Me.lblSecondi.Location = New System.Drawing.Point(12, 303)
        Me.lblSecondi.Name = "lblSecondi"
        Me.lblSecondi.Size = New System.Drawing.Size(300, 23)
        Me.lblSecondi.TabIndex = 7
        Me.lblSecondi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'formSplash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(509, 339)
        Me.Controls.Add(Me.lblSecondi)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.lblSottoTitolo)
        Me.Controls.Add(Me.lblTitolo)
        Me.Controls.Add(Me.btnAvanti)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "formSplash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Radio Test v1.0 - Demo Version"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitolo As System.Windows.Forms.Label
    Friend WithEvents lblSottoTitolo As System.Windows.Forms.Label
    Friend WithEvents btnAvanti As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents lblSecondi As System.Windows.Forms.Label
End Class
