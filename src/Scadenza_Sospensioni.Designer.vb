<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Scadenza_Sospensioni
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
    'Può essere modificata in Progettazione Windows Form .  
    'Non modificarla utilizzando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Scadenza_Sospensioni))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Contraente = New System.Windows.Forms.Label()
        Me.N_Polizza = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.InviaEmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InviaSMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StampaLetteraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.SteelBlue
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(654, 198)
        Me.DataGridView1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DataGridView2)
        Me.Panel1.Controls.Add(Me.Contraente)
        Me.Panel1.Controls.Add(Me.N_Polizza)
        Me.Panel1.Location = New System.Drawing.Point(42, 216)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(570, 198)
        Me.Panel1.TabIndex = 1
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.SteelBlue
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(6, 48)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(560, 147)
        Me.DataGridView2.TabIndex = 2
        Me.DataGridView2.Visible = False
        '
        'Contraente
        '
        Me.Contraente.AutoSize = True
        Me.Contraente.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contraente.Location = New System.Drawing.Point(3, 26)
        Me.Contraente.Name = "Contraente"
        Me.Contraente.Size = New System.Drawing.Size(81, 19)
        Me.Contraente.TabIndex = 2
        Me.Contraente.Text = "Contraente"
        Me.Contraente.Visible = False
        '
        'N_Polizza
        '
        Me.N_Polizza.AutoSize = True
        Me.N_Polizza.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_Polizza.Location = New System.Drawing.Point(2, 5)
        Me.N_Polizza.Name = "N_Polizza"
        Me.N_Polizza.Size = New System.Drawing.Size(71, 19)
        Me.N_Polizza.TabIndex = 2
        Me.N_Polizza.Text = "N_Polizza"
        Me.N_Polizza.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InviaEmailToolStripMenuItem, Me.InviaSMSToolStripMenuItem, Me.StampaLetteraToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(154, 70)
        '
        'InviaEmailToolStripMenuItem
        '
        Me.InviaEmailToolStripMenuItem.Name = "InviaEmailToolStripMenuItem"
        Me.InviaEmailToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.InviaEmailToolStripMenuItem.Text = "Invia Email"
        '
        'InviaSMSToolStripMenuItem
        '
        Me.InviaSMSToolStripMenuItem.Name = "InviaSMSToolStripMenuItem"
        Me.InviaSMSToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.InviaSMSToolStripMenuItem.Text = "Invia SMS"
        '
        'StampaLetteraToolStripMenuItem
        '
        Me.StampaLetteraToolStripMenuItem.Name = "StampaLetteraToolStripMenuItem"
        Me.StampaLetteraToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.StampaLetteraToolStripMenuItem.Text = "Stampa Lettera"
        '
        'Scadenza_Sospensioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(684, 216)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Scadenza_Sospensioni"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Obvivo - Scadenza Sospensioni"
        Me.TopMost = True
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Protected Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Panel1 As Panel
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents Contraente As Label
    Friend WithEvents N_Polizza As Label
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents InviaEmailToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InviaSMSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StampaLetteraToolStripMenuItem As ToolStripMenuItem
End Class
