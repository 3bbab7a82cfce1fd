<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_CatturaPixel
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PG_Impostazioni = New System.Windows.Forms.PropertyGrid()
        Me.BTN_Cattura = New System.Windows.Forms.Button()
        Me.BTN_Info = New System.Windows.Forms.Button()
        Me.PNL_Sinistra = New System.Windows.Forms.Panel()
        Me.PNL_Destra = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'PG_Impostazioni
        '
        Me.PG_Impostazioni.HelpVisible = False
        Me.PG_Impostazioni.Location = New System.Drawing.Point(12, 12)
        Me.PG_Impostazioni.Name = "PG_Impostazioni"
        Me.PG_Impostazioni.Size = New System.Drawing.Size(300, 130)
        Me.PG_Impostazioni.TabIndex = 0
        Me.PG_Impostazioni.ToolbarVisible = False
        '
        'BTN_Cattura
        '
        Me.BTN_Cattura.Location = New System.Drawing.Point(12, 150)
        Me.BTN_Cattura.Name = "BTN_Cattura"
        Me.BTN_Cattura.Size = New System.Drawing.Size(75, 23)
        Me.BTN_Cattura.TabIndex = 1
        Me.BTN_Cattura.Text = "Cattura"
        Me.BTN_Cattura.UseVisualStyleBackColor = True
        '
        'BTN_Info
        '
        Me.BTN_Info.Location = New System.Drawing.Point(237, 150)
        Me.BTN_Info.Name = "BTN_Info"
        Me.BTN_Info.Size = New System.Drawing.Size(75, 23)
        Me.BTN_Info.TabIndex = 2
        Me.BTN_Info.Text = "Info"
        Me.BTN_Info.UseVisualStyleBackColor = True
        '
        'PNL_Sinistra
        '
        Me.PNL_Sinistra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Sinistra.Location = New System.Drawing.Point(12, 181)
        Me.PNL_Sinistra.Name = "PNL_Sinistra"
        Me.PNL_Sinistra.Size = New System.Drawing.Size(145, 60)
        Me.PNL_Sinistra.TabIndex = 3
        '
        'PNL_Destra
        '
        Me.PNL_Destra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Destra.Location = New System.Drawing.Point(167, 181)
        Me.PNL_Destra.Name = "PNL_Destra"
        Me.PNL_Destra.Size = New System.Drawing.Size(145, 60)
        Me.PNL_Destra.TabIndex = 4
        '
        'FRM_CatturaPixel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 253)
        Me.Controls.Add(Me.PG_Impostazioni)
        Me.Controls.Add(Me.BTN_Cattura)
        Me.Controls.Add(Me.BTN_Info)
        Me.Controls.Add(Me.PNL_Sinistra)
        Me.Controls.Add(Me.PNL_Destra)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FRM_CatturaPixel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cattura Pixel"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PG_Impostazioni As System.Windows.Forms.PropertyGrid
    Friend WithEvents BTN_Cattura As System.Windows.Forms.Button
    Friend WithEvents BTN_Info As System.Windows.Forms.Button
    Friend WithEvents PNL_Sinistra As System.Windows.Forms.Panel
    Friend WithEvents PNL_Destra As System.Windows.Forms.Panel
End Class
