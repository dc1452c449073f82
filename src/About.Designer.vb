<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
    Inherits System.Windows.Forms.Form

    'Form remplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.LabelHomePage = New System.Windows.Forms.Label()
        Me.LinkLabelHome = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelContatto = New System.Windows.Forms.LinkLabel()
        Me.LabelContatto = New System.Windows.Forms.Label()
        Me.ButtonFechar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelHomePage
        '
        Me.LabelHomePage.AutoSize = True
        Me.LabelHomePage.Location = New System.Drawing.Point(15, 31)
        Me.LabelHomePage.Name = "LabelHomePage"
        Me.LabelHomePage.Size = New System.Drawing.Size(140, 13)
        Me.LabelHomePage.TabIndex = 2
        Me.LabelHomePage.Text = "Aplicativo desenvolvido por:"
        '
        'LinkLabelHome
        '
        Me.LinkLabelHome.AutoSize = True
        Me.LinkLabelHome.Location = New System.Drawing.Point(161, 31)
        Me.LinkLabelHome.Name = "LinkLabelHome"
        Me.LinkLabelHome.Size = New System.Drawing.Size(101, 13)
        Me.LinkLabelHome.TabIndex = 3
        Me.LinkLabelHome.TabStop = True
        Me.LinkLabelHome.Text = "www.telmetec.com"
        '
        'LinkLabelContatto
        '
        Me.LinkLabelContatto.AutoSize = True
        Me.LinkLabelContatto.Location = New System.Drawing.Point(161, 54)
        Me.LinkLabelContatto.Name = "LinkLabelContatto"
        Me.LinkLabelContatto.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabelContatto.TabIndex = 5
        Me.LinkLabelContatto.TabStop = True
        Me.LinkLabelContatto.Text = "www.telmetec.com/contato"
        '
        'LabelContatto
        '
        Me.LabelContatto.AutoSize = True
        Me.LabelContatto.Location = New System.Drawing.Point(55, 54)
        Me.LabelContatto.Name = "LabelContatto"
        Me.LabelContatto.Size = New System.Drawing.Size(97, 13)
        Me.LabelContatto.TabIndex = 4
        Me.LabelContatto.Text = "Página de contato:"
        '
        'ButtonFechar
        '
        Me.ButtonFechar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFechar.Location = New System.Drawing.Point(354, 103)
        Me.ButtonFechar.Name = "ButtonFechar"
        Me.ButtonFechar.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFechar.TabIndex = 6
        Me.ButtonFechar.Text = "Fechar"
        Me.ButtonFechar.UseVisualStyleBackColor = True
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CancelButton = Me.ButtonFechar
        Me.ClientSize = New System.Drawing.Size(441, 138)
        Me.Controls.Add(Me.ButtonFechar)
        Me.Controls.Add(Me.LinkLabelHome)
        Me.Controls.Add(Me.LabelHomePage)
        Me.Controls.Add(Me.LinkLabelContatto)
        Me.Controls.Add(Me.LabelContatto)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "P.Megasena"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelHomePage As Label
    Friend WithEvents LinkLabelHome As LinkLabel
    Friend WithEvents LinkLabelContatto As LinkLabel
    Friend WithEvents LabelContatto As Label
    Friend WithEvents ButtonFechar As Button
End Class
