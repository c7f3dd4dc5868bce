<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ajuda
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ajuda))
        Me.Button1 = New System.Windows.Forms.Button
        Me.ajuda2 = New System.Windows.Forms.RadioButton
        Me.ajuda1 = New System.Windows.Forms.RadioButton
        Me.ajuda5 = New System.Windows.Forms.RadioButton
        Me.ajuda6 = New System.Windows.Forms.RadioButton
        Me.ajuda3 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ajuda10 = New System.Windows.Forms.RadioButton
        Me.ajuda9 = New System.Windows.Forms.RadioButton
        Me.ajuda8 = New System.Windows.Forms.RadioButton
        Me.ajuda7 = New System.Windows.Forms.RadioButton
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 235)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(168, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Solucionar problemas"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ajuda2
        '
        Me.ajuda2.AutoSize = True
        Me.ajuda2.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ajuda2.Location = New System.Drawing.Point(6, 44)
        Me.ajuda2.Name = "ajuda2"
        Me.ajuda2.Size = New System.Drawing.Size(433, 17)
        Me.ajuda2.TabIndex = 2
        Me.ajuda2.TabStop = True
        Me.ajuda2.Text = "As mídias não abrem, ficam com uma tela branca no lugar da imagem."
        Me.ajuda2.UseVisualStyleBackColor = True
        '
        'ajuda1
        '
        Me.ajuda1.AutoSize = True
        Me.ajuda1.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ajuda1.Location = New System.Drawing.Point(6, 21)
        Me.ajuda1.Name = "ajuda1"
        Me.ajuda1.Size = New System.Drawing.Size(231, 17)
        Me.ajuda1.TabIndex = 4
        Me.ajuda1.TabStop = True
        Me.ajuda1.Text = "As publicidades na tela não fecham."
        Me.ajuda1.UseVisualStyleBackColor = True
        '
        'ajuda5
        '
        Me.ajuda5.AutoSize = True
        Me.ajuda5.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ajuda5.Location = New System.Drawing.Point(6, 112)
        Me.ajuda5.Name = "ajuda5"
        Me.ajuda5.Size = New System.Drawing.Size(318, 17)
        Me.ajuda5.TabIndex = 5
        Me.ajuda5.TabStop = True
        Me.ajuda5.Text = "Os filmes/séries apenas carregam e nunca iniciam."
        Me.ajuda5.UseVisualStyleBackColor = True
        '
        'ajuda6
        '
        Me.ajuda6.AutoSize = True
        Me.ajuda6.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ajuda6.Location = New System.Drawing.Point(6, 135)
        Me.ajuda6.Name = "ajuda6"
        Me.ajuda6.Size = New System.Drawing.Size(334, 17)
        Me.ajuda6.TabIndex = 6
        Me.ajuda6.TabStop = True
        Me.ajuda6.Text = "Fica um irritante barulho constantemente, e não para."
        Me.ajuda6.UseVisualStyleBackColor = True
        '
        'ajuda3
        '
        Me.ajuda3.AutoSize = True
        Me.ajuda3.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ajuda3.Location = New System.Drawing.Point(6, 67)
        Me.ajuda3.Name = "ajuda3"
        Me.ajuda3.Size = New System.Drawing.Size(193, 17)
        Me.ajuda3.TabIndex = 7
        Me.ajuda3.TabStop = True
        Me.ajuda3.Text = "O botão assistir não aparece."
        Me.ajuda3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ajuda10)
        Me.GroupBox1.Controls.Add(Me.ajuda9)
        Me.GroupBox1.Controls.Add(Me.ajuda8)
        Me.GroupBox1.Controls.Add(Me.ajuda7)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.ajuda3)
        Me.GroupBox1.Controls.Add(Me.ajuda6)
        Me.GroupBox1.Controls.Add(Me.ajuda5)
        Me.GroupBox1.Controls.Add(Me.ajuda1)
        Me.GroupBox1.Controls.Add(Me.ajuda2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(442, 265)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Qual o problema?"
        '
        'ajuda10
        '
        Me.ajuda10.AutoSize = True
        Me.ajuda10.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ajuda10.Location = New System.Drawing.Point(6, 180)
        Me.ajuda10.Name = "ajuda10"
        Me.ajuda10.Size = New System.Drawing.Size(360, 17)
        Me.ajuda10.TabIndex = 10
        Me.ajuda10.TabStop = True
        Me.ajuda10.Text = "Por que abrem alguns pop-ups quando abro o SolmeMex?"
        Me.ajuda10.UseVisualStyleBackColor = True
        '
        'ajuda9
        '
        Me.ajuda9.AutoSize = True
        Me.ajuda9.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ajuda9.Location = New System.Drawing.Point(6, 158)
        Me.ajuda9.Name = "ajuda9"
        Me.ajuda9.Size = New System.Drawing.Size(260, 17)
        Me.ajuda9.TabIndex = 9
        Me.ajuda9.TabStop = True
        Me.ajuda9.Text = "Por que tem essas publicidades na telas?"
        Me.ajuda9.UseVisualStyleBackColor = True
        '
        'ajuda8
        '
        Me.ajuda8.AutoSize = True
        Me.ajuda8.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ajuda8.Location = New System.Drawing.Point(6, 202)
        Me.ajuda8.Name = "ajuda8"
        Me.ajuda8.Size = New System.Drawing.Size(77, 17)
        Me.ajuda8.TabIndex = 8
        Me.ajuda8.TabStop = True
        Me.ajuda8.Text = "Outro(s)."
        Me.ajuda8.UseVisualStyleBackColor = True
        '
        'ajuda7
        '
        Me.ajuda7.AutoSize = True
        Me.ajuda7.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ajuda7.Location = New System.Drawing.Point(6, 90)
        Me.ajuda7.Name = "ajuda7"
        Me.ajuda7.Size = New System.Drawing.Size(239, 17)
        Me.ajuda7.TabIndex = 9
        Me.ajuda7.TabStop = True
        Me.ajuda7.Text = "A transmissão trava constantemente."
        Me.ajuda7.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(362, 235)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(74, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Fechar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Ajuda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(449, 273)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Ajuda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SolmeMex - Ajuda"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ajuda2 As System.Windows.Forms.RadioButton
    Friend WithEvents ajuda1 As System.Windows.Forms.RadioButton
    Friend WithEvents ajuda5 As System.Windows.Forms.RadioButton
    Friend WithEvents ajuda6 As System.Windows.Forms.RadioButton
    Friend WithEvents ajuda3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ajuda7 As System.Windows.Forms.RadioButton
    Friend WithEvents ajuda8 As System.Windows.Forms.RadioButton
    Friend WithEvents ajuda10 As System.Windows.Forms.RadioButton
    Friend WithEvents ajuda9 As System.Windows.Forms.RadioButton
End Class
