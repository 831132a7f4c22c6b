<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.LabelTitulo = New System.Windows.Forms.Label()
        Me.LabelVersao = New System.Windows.Forms.Label()
        Me.LabelAutor = New System.Windows.Forms.Label()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelTitulo
        '
        Me.LabelTitulo.AutoSize = True
        Me.LabelTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelTitulo.Location = New System.Drawing.Point(20, 20)
        Me.LabelTitulo.Name = "LabelTitulo"
        Me.LabelTitulo.Text = "Cálculo de Fundações em Estacas"
        '
        'LabelVersao
        '
        Me.LabelVersao.AutoSize = True
        Me.LabelVersao.Location = New System.Drawing.Point(22, 55)
        Me.LabelVersao.Name = "LabelVersao"
        '
        'LabelAutor
        '
        Me.LabelAutor.AutoSize = True
        Me.LabelAutor.Location = New System.Drawing.Point(22, 80)
        Me.LabelAutor.Name = "LabelAutor"
        Me.LabelAutor.Text = "por ZalsaVan"
        '
        'BtnOK
        '
        Me.BtnOK.Location = New System.Drawing.Point(270, 110)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(75, 23)
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AcceptButton = Me.BtnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 150)
        Me.Controls.Add(Me.LabelTitulo)
        Me.Controls.Add(Me.LabelVersao)
        Me.Controls.Add(Me.LabelAutor)
        Me.Controls.Add(Me.BtnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sobre"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelTitulo As System.Windows.Forms.Label
    Friend WithEvents LabelVersao As System.Windows.Forms.Label
    Friend WithEvents LabelAutor As System.Windows.Forms.Label
    Friend WithEvents BtnOK As System.Windows.Forms.Button
End Class
