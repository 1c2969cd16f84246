<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cidade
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
        Me.components = New System.ComponentModel.Container()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.btnconstrucao = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(129, 51)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 52)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Padaria"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(129, 109)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(121, 52)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Agencia de empregos"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(129, 167)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(121, 52)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Bibliotéca"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(129, 225)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(121, 52)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Academia"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'btnconstrucao
        '
        Me.btnconstrucao.Location = New System.Drawing.Point(13, 51)
        Me.btnconstrucao.Name = "btnconstrucao"
        Me.btnconstrucao.Size = New System.Drawing.Size(110, 61)
        Me.btnconstrucao.TabIndex = 4
        Me.btnconstrucao.Text = "Construção"
        Me.btnconstrucao.UseVisualStyleBackColor = True
        Me.btnconstrucao.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(129, 283)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(121, 52)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Faculdade"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(256, 51)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(121, 52)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Bar do centro"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(125, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(171, 20)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Cidade de Avarenge"
        '
        'cidade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(454, 338)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.btnconstrucao)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "cidade"
        Me.Text = "cidade"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents btnconstrucao As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Label1 As Label
End Class
