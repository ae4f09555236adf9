Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formTest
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formTest))
        Me.lblDomanda = New System.Windows.Forms.Label
        Me.btnRispostaA = New System.Windows.Forms.Button
        Me.btnRispostaB = New System.Windows.Forms.Button
        Me.btnRispostaC = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnAvanti = New System.Windows.Forms.Button
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.lblDomandaCorrente = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.chkLearning = New System.Windows.Forms.CheckBox
        Me.lblEsito = New System.Windows.Forms.Label
        Me.rchtDomande = New System.Windows.Forms.RichTextBox
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.rchtRisposte = New System.Windows.Forms.RichTextBox
        Me.DstDomande1 = New radioTest.dstDomande
        CType(Me.DstDomande1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDomanda
        '
        Me.lblDomanda.BackColor = System.Drawing.Color.Transparent
        Me.lblDomanda.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDomanda.ForeColor = System.Drawing.Color.White
        Me.lblDomanda.Location = New System.Drawing.Point(12, 89)
        Me.lblDomanda.Name = "lblDomanda"
        Me.lblDomanda.Size = New System.Drawing.Size(608, 86)
        Me.lblDomanda.TabIndex = 0
        Me.lblDomanda.Text = "Domanda"
        Me.lblDomanda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRispostaA
        '
        Me.btnRispostaA.BackColor = System.Drawing.Color.Transparent
        Me.btnRispostaA.Enabled = False
        Me.btnRispostaA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRispostaA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.btnRispostaA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRispostaA.ForeColor = System.Drawing.Color.White
        Me.btnRispostaA.Location = New System.Drawing.Point(12, 188)
        Me.btnRispostaA.Name = "btnRispostaA"
        Me.btnRispostaA.Size = New System.Drawing.Size(608, 57)
        Me.btnRispostaA.TabIndex = 1
        Me.btnRispostaA.Text = "Risposta A"
        Me.btnRispostaA.UseVisualStyleBackColor = False
        '
        'btnRispostaB
        '
        Me.btnRispostaB.BackColor = System.Drawing.Color.Transparent
        Me.btnRispostaB.Enabled = False
        Me.btnRispostaB.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRispostaB.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.btnRispostaB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRispostaB.ForeColor = System.Drawing.Color.White
        Me.btnRispostaB.Location = New System.Drawing.Point(12, 254)
        Me.btnRispostaB.Name = "btnRispostaB"
        Me.btnRispostaB.Size = New System.Drawing.Size(608, 57)
        Me.btnRispostaB.TabIndex = 2
        Me.btnRispostaB.Text = "Risposta B"
        Me.btnRispostaB.UseVisualStyleBackColor = False
        '
        'btnRispostaC
        '
        Me.btnRispostaC.BackColor = System.Drawing.Color.Transparent
        Me.btnRispostaC.Enabled = False
        Me.btnRispostaC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRispostaC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.btnRispostaC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRispostaC.ForeColor = System.Drawing.Color.White
        Me.btnRispostaC.Location = New System.Drawing.Point(12, 321)
        Me.btnRispostaC.Name = "btnRispostaC"
        Me.btnRispostaC.Size = New System.Drawing.Size(608, 57)
        Me.btnRispostaC.TabIndex = 3
        Me.btnRispostaC.Text = "Risposta C"
        Me.btnRispostaC.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(531, 398)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(89, 36)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "Esci"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnAvanti
        '
        Me.btnAvanti.Location = New System.Drawing.Point(419, 398)
        Me.btnAvanti.Name = "btnAvanti"
        Me.btnAvanti.Size = New System.Drawing.Size(89, 36)
        Me.btnAvanti.TabIndex = 6
        Me.btnAvanti.Text = "Avanti"
        Me.btnAvanti.UseVisualStyleBackColor = True
        Me.btnAvanti.Visible = False
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT     TBDomande.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         " & _
            "TBDomande"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO `TBDomande` (`Domanda`, `RispostaA`, `RispostaB`, `RispostaC`, `Risp" & _
            "ostaEsatta`, `Help`, `Immagine`) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Domanda", System.Data.OleDb.OleDbType.VarWChar, 0, "Domanda"), New System.Data.OleDb.OleDbParameter("RispostaA", System.Data.OleDb.OleDbType.VarWChar, 0, "RispostaA"), New System.Data.OleDb.OleDbParameter("RispostaB", System.Data.OleDb.OleDbType.VarWChar, 0, "RispostaB"), New System.Data.OleDb.OleDbParameter("RispostaC", System.Data.OleDb.OleDbType.VarWChar, 0, "RispostaC"), New System.Data.OleDb.OleDbParameter("RispostaEsatta", System.Data.OleDb.OleDbType.VarWChar, 0, "RispostaEsatta"), New System.Data.OleDb.OleDbParameter("Help", System.Data.OleDb.OleDbType.VarWChar, 0, "Help"), New System.Data.OleDb.OleDbParameter("Immagine", System.Data.OleDb.OleDbType.VarWChar, 0, "Immagine")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Domanda", System.Data.OleDb.OleDbType.VarWChar, 0, "Domanda"), New System.Data.OleDb.OleDbParameter("RispostaA", System.Data.OleDb.OleDbType.VarWChar, 0, "RispostaA"), New System.Data.OleDb.OleDbParameter("RispostaB", System.Data.OleDb.OleDbType.VarWChar, 0, "RispostaB"), New System.Data.OleDb.OleDbParameter("RispostaC", System.Data.OleDb.OleDbType.VarWChar, 0, "RispostaC"), New System.Data.OleDb.OleDbParameter("RispostaEsatta", System.Data.OleDb.OleDbType.VarWChar, 0, "RispostaEsatta"), New System.Data.OleDb.OleDbParameter("Help", System.Data.OleDb.OleDbType.VarWChar, 0, "Help"), New System.Data.OleDb.OleDbParameter("Immagine", System.Data.OleDb.OleDbType.VarWChar, 0, "Immagine"), New System.Data.OleDb.OleDbParameter("Original_IDDomanda", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IDDomanda", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Domanda", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Domanda", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Domanda", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Domanda", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_RispostaA", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "RispostaA", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_RispostaA", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RispostaA", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_RispostaB", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "RispostaB", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_RispostaB", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RispostaB", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_RispostaC", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "RispostaC", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_RispostaC", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RispostaC", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_RispostaEsatta", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "RispostaEsatta", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_RispostaEsatta", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RispostaEsatta", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Help", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Help", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Help", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Help", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Immagine", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Immagine", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Immagine", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Immagine", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_IDDomanda", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IDDomanda", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Domanda", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Domanda", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Domanda", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Domanda", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_RispostaA", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "RispostaA", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_RispostaA", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RispostaA", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_RispostaB", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "RispostaB", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_RispostaB", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RispostaB", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_RispostaC", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "RispostaC", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_RispostaC", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RispostaC", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_RispostaEsatta", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "RispostaEsatta", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_RispostaEsatta", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RispostaEsatta", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Help", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Help", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Help", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Help", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Immagine", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Immagine", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Immagine", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Immagine", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TBDomande", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("IDDomanda", "IDDomanda"), New System.Data.Common.DataColumnMapping("Domanda", "Domanda"), New System.Data.Common.DataColumnMapping("RispostaA", "RispostaA"), New System.Data.Common.DataColumnMapping("RispostaB", "RispostaB"), New System.Data.Common.DataColumnMapping("RispostaC", "RispostaC"), New System.Data.Common.DataColumnMapping("RispostaEsatta", "RispostaEsatta"), New System.Data.Common.DataColumnMapping("Help", "Help"), New System.Data.Common.DataColumnMapping("Immagine", "Immagine")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'lblDomandaCorrente
        '
        Me.lblDomandaCorrente.AutoSize = True
        Me.lblDomandaCorrente.BackColor = System.Drawing.Color.Black
        Me.lblDomandaCorrente.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDomandaCorrente.ForeColor = System.Drawing.Color.White
        Me.lblDomandaCorrente.Location = New System.Drawing.Point(470, 33)
        Me.lblDomandaCorrente.Name = "lblDomandaCorrente"
        Me.lblDomandaCorrente.Size = New System.Drawing.Size(129, 18)
        Me.lblDomandaCorrente.TabIndex = 7
        Me.lblDomandaCorrente.Text = "Domanda 1 di 60"
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'chkLearning
        '
        Me.chkLearning.AutoSize = True
        Me.chkLearning.BackColor = System.Drawing.Color.Black
        Me.chkLearning.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLearning.ForeColor = System.Drawing.Color.White
        Me.chkLearning.Location = New System.Drawing.Point(31, 405)
        Me.chkLearning.Name = "chkLearning"
        Me.chkLearning.Size = New System.Drawing.Size(194, 22)
        Me.chkLearning.TabIndex = 4
        Me.chkLearning.Text = "Abilita modalità learning"
        Me.chkLearning.UseVisualStyleBackColor = False
        '
        'lblEsito
        '
        Me.lblEsito.BackColor = System.Drawing.Color.Transparent
        Me.lblEsito.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEsito.ForeColor = System.Drawing.Color.White
        Me.lblEsito.Location = New System.Drawing.Point(12, 104)
        Me.lblEsito.Name = "lblEsito"
        Me.lblEsito.Size = New System.Drawing.Size(608, 274)
        Me.lblEsito.TabIndex = 8
        Me.lblEsito.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEsito.Visible = False
        '
        'rchtDomande
        '
        Me.rchtDomande.Location = New System.Drawing.Point(192, 33)
        Me.rchtDomande.Name = "rchtDomande"
        Me.rchtDomande.Size = New System.Drawing.Size(67, 52)
        Me.rchtDomande.TabIndex = 9
        Me.rchtDomande.Text = ""
        Me.rchtDomande.Visible = False
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "RadioTest"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'rchtRisposte
        '
        Me.rchtRisposte.Location = New System.Drawing.Point(288, 32)
        Me.rchtRisposte.Name = "rchtRisposte"
        Me.rchtRisposte.Size = New System.Drawing.Size(60, 53)
        Me.rchtRisposte.TabIndex = 10
        Me.rchtRisposte.Text = ""
        Me.rchtRisposte.Visible = False
        '
        'DstDomande1
        '
        Me.DstDomande1.DataSetName = "dstDomande"
        Me.DstDomande1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'formTest
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(632, 446)
        Me.Controls.Add(Me.rchtRisposte)
        Me.Controls.Add(Me.rchtDomande)
        Me.Controls.Add(Me.lblDomanda)
        Me.Controls.Add(Me.lblDomandaCorrente)
        Me.Controls.Add(Me.btnAvanti)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.chkLearning)
        Me.Controls.Add(Me.btnRispostaC)
        Me.Controls.Add(Me.btnRispostaB)
        Me.Controls.Add(Me.btnRispostaA)
        Me.Controls.Add(Me.lblEsito)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "formTest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Radio Test v1.0 - Demo Version"
        CType(Me.DstDomande1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDomanda As System.Windows.Forms.Label
    Friend WithEvents btnRispostaA As System.Windows.Forms.Button
    Friend WithEvents btnRispostaB As System.Windows.Forms.Button
    Friend WithEvents btnRispostaC As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnAvanti As System.Windows.Forms.Button
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DstDomande1 As radioTest.dstDomande
    Friend WithEvents lblDomandaCorrente As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents chkLearning As System.Windows.Forms.CheckBox
    Friend WithEvents lblEsito As System.Windows.Forms.Label
    Friend WithEvents rchtDomande As System.Windows.Forms.RichTextBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents rchtRisposte As System.Windows.Forms.RichTextBox
End Class
