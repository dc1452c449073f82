<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Resultado
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Resultado))
        Me.ButtonConferirRisultato = New System.Windows.Forms.Button()
        Me.ButtonFechar = New System.Windows.Forms.Button()
        Me.GroupBoxResultado = New System.Windows.Forms.GroupBox()
        Me.LabelMax = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelResSelecionadas = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelResultado = New System.Windows.Forms.Panel()
        Me.DGVresultado = New System.Windows.Forms.DataGridView()
        Me.ResColonna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResP6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResP5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResP4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBoxResultado.SuspendLayout()
        CType(Me.DGVresultado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonConferirRisultato
        '
        Me.ButtonConferirRisultato.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonConferirRisultato.Location = New System.Drawing.Point(499, 7)
        Me.ButtonConferirRisultato.Name = "ButtonConferirRisultato"
        Me.ButtonConferirRisultato.Size = New System.Drawing.Size(75, 23)
        Me.ButtonConferirRisultato.TabIndex = 12
        Me.ButtonConferirRisultato.Text = "Conferir"
        Me.ButtonConferirRisultato.UseVisualStyleBackColor = True
        '
        'ButtonFechar
        '
        Me.ButtonFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFechar.Location = New System.Drawing.Point(580, 7)
        Me.ButtonFechar.Name = "ButtonFechar"
        Me.ButtonFechar.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFechar.TabIndex = 13
        Me.ButtonFechar.Text = "Fechar"
        Me.ButtonFechar.UseVisualStyleBackColor = True
        '
        'GroupBoxResultado
        '
        Me.GroupBoxResultado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxResultado.Controls.Add(Me.LabelMax)
        Me.GroupBoxResultado.Controls.Add(Me.Label2)
        Me.GroupBoxResultado.Controls.Add(Me.LabelResSelecionadas)
        Me.GroupBoxResultado.Controls.Add(Me.Label1)
        Me.GroupBoxResultado.Controls.Add(Me.PanelResultado)
        Me.GroupBoxResultado.Controls.Add(Me.DGVresultado)
        Me.GroupBoxResultado.Location = New System.Drawing.Point(12, 36)
        Me.GroupBoxResultado.Name = "GroupBoxResultado"
        Me.GroupBoxResultado.Size = New System.Drawing.Size(643, 458)
        Me.GroupBoxResultado.TabIndex = 11
        Me.GroupBoxResultado.TabStop = False
        Me.GroupBoxResultado.Text = "Confrontar o fechamento presente na memória com os números escolhidos abaixo"
        '
        'LabelMax
        '
        Me.LabelMax.BackColor = System.Drawing.Color.White
        Me.LabelMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMax.Location = New System.Drawing.Point(586, 36)
        Me.LabelMax.Name = "LabelMax"
        Me.LabelMax.Size = New System.Drawing.Size(39, 23)
        Me.LabelMax.TabIndex = 11
        Me.LabelMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(483, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Pontuação máxima"
        '
        'LabelResSelecionadas
        '
        Me.LabelResSelecionadas.BackColor = System.Drawing.Color.White
        Me.LabelResSelecionadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelResSelecionadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelResSelecionadas.Location = New System.Drawing.Point(83, 52)
        Me.LabelResSelecionadas.Name = "LabelResSelecionadas"
        Me.LabelResSelecionadas.Size = New System.Drawing.Size(56, 23)
        Me.LabelResSelecionadas.TabIndex = 6
        Me.LabelResSelecionadas.Text = "LabelResSelecionadas"
        Me.LabelResSelecionadas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Selecionados"
        '
        'PanelResultado
        '
        Me.PanelResultado.AutoSize = True
        Me.PanelResultado.Location = New System.Drawing.Point(6, 103)
        Me.PanelResultado.Name = "PanelResultado"
        Me.PanelResultado.Size = New System.Drawing.Size(216, 214)
        Me.PanelResultado.TabIndex = 1
        '
        'DGVresultado
        '
        Me.DGVresultado.AllowUserToAddRows = False
        Me.DGVresultado.AllowUserToDeleteRows = False
        Me.DGVresultado.AllowUserToResizeColumns = False
        Me.DGVresultado.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Khaki
        Me.DGVresultado.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVresultado.BackgroundColor = System.Drawing.Color.LightCyan
        Me.DGVresultado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGVresultado.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGVresultado.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ResColonna, Me.ResP6, Me.ResP5, Me.ResP4})
        Me.DGVresultado.Location = New System.Drawing.Point(334, 103)
        Me.DGVresultado.MultiSelect = False
        Me.DGVresultado.Name = "DGVresultado"
        Me.DGVresultado.ReadOnly = True
        Me.DGVresultado.RowHeadersVisible = False
        Me.DGVresultado.RowHeadersWidth = 60
        Me.DGVresultado.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Bisque
        Me.DGVresultado.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVresultado.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGVresultado.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGVresultado.ShowCellErrors = False
        Me.DGVresultado.ShowCellToolTips = False
        Me.DGVresultado.ShowEditingIcon = False
        Me.DGVresultado.ShowRowErrors = False
        Me.DGVresultado.Size = New System.Drawing.Size(291, 346)
        Me.DGVresultado.TabIndex = 2
        '
        'ResColonna
        '
        Me.ResColonna.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ResColonna.HeaderText = "Combinação"
        Me.ResColonna.Name = "ResColonna"
        Me.ResColonna.ReadOnly = True
        Me.ResColonna.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResColonna.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResColonna.Width = 80
        '
        'ResP6
        '
        Me.ResP6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ResP6.HeaderText = "6 pontos"
        Me.ResP6.Name = "ResP6"
        Me.ResP6.ReadOnly = True
        Me.ResP6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResP6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResP6.Width = 60
        '
        'ResP5
        '
        Me.ResP5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ResP5.HeaderText = "5 pontos"
        Me.ResP5.Name = "ResP5"
        Me.ResP5.ReadOnly = True
        Me.ResP5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResP5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResP5.Width = 60
        '
        'ResP4
        '
        Me.ResP4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ResP4.HeaderText = "4 pontos"
        Me.ResP4.Name = "ResP4"
        Me.ResP4.ReadOnly = True
        Me.ResP4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResP4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResP4.Width = 60
        '
        'Resultado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(667, 498)
        Me.Controls.Add(Me.ButtonConferirRisultato)
        Me.Controls.Add(Me.ButtonFechar)
        Me.Controls.Add(Me.GroupBoxResultado)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Resultado"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Resultado"
        Me.GroupBoxResultado.ResumeLayout(False)
        Me.GroupBoxResultado.PerformLayout()
        CType(Me.DGVresultado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ButtonConferirRisultato As Button
    Friend WithEvents ButtonFechar As Button
    Friend WithEvents GroupBoxResultado As GroupBox
    Friend WithEvents LabelMax As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents LabelResSelecionadas As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PanelResultado As Panel
    Friend WithEvents DGVresultado As DataGridView
    Friend WithEvents ResColonna As DataGridViewTextBoxColumn
    Friend WithEvents ResP6 As DataGridViewTextBoxColumn
    Friend WithEvents ResP5 As DataGridViewTextBoxColumn
    Friend WithEvents ResP4 As DataGridViewTextBoxColumn
End Class
