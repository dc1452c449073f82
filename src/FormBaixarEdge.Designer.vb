<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBaixarEdge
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormBaixarEdge))
        Me.LabelMessage = New System.Windows.Forms.Label()
        Me.LinkLabelBaixarEdge = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonFechar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelMessage
        '
        Me.LabelMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMessage.Location = New System.Drawing.Point(41, 24)
        Me.LabelMessage.Name = "LabelMessage"
        Me.LabelMessage.Size = New System.Drawing.Size(322, 39)
        Me.LabelMessage.TabIndex = 0
        Me.LabelMessage.Text = "LabelMessage"
        '
        'LinkLabelBaixarEdge
        '
        Me.LinkLabelBaixarEdge.AutoSize = True
        Me.LinkLabelBaixarEdge.Location = New System.Drawing.Point(22, 206)
        Me.LinkLabelBaixarEdge.Name = "LinkLabelBaixarEdge"
        Me.LinkLabelBaixarEdge.Size = New System.Drawing.Size(266, 13)
        Me.LinkLabelBaixarEdge.TabIndex = 1
        Me.LinkLabelBaixarEdge.TabStop = True
        Me.LinkLabelBaixarEdge.Text = "https://www.microsoftedgeinsider.com/pt-br/download"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(388, 101)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'ButtonFechar
        '
        Me.ButtonFechar.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonFechar.Location = New System.Drawing.Point(318, 206)
        Me.ButtonFechar.Name = "ButtonFechar"
        Me.ButtonFechar.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFechar.TabIndex = 3
        Me.ButtonFechar.Text = "Fechar"
        Me.ButtonFechar.UseVisualStyleBackColor = True
        '
        'FormBaixarEdge
        '
        Me.AcceptButton = Me.ButtonFechar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(407, 241)
        Me.Controls.Add(Me.ButtonFechar)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LinkLabelBaixarEdge)
        Me.Controls.Add(Me.LabelMessage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormBaixarEdge"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "P.Megasena"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelMessage As Label
    Friend WithEvents LinkLabelBaixarEdge As LinkLabel
    Friend WithEvents Label2 As Label
    Friend WithEvents ButtonFechar As Button
End Class
