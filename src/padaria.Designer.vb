<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class padaria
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
        Me.btnemprego = New System.Windows.Forms.Button()
        Me.btnentrega = New System.Windows.Forms.Button()
        Me.btnpromo = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 29)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(118, 54)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Comprar pão 2R$"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnemprego
        '
        Me.btnemprego.Location = New System.Drawing.Point(96, 101)
        Me.btnemprego.Name = "btnemprego"
        Me.btnemprego.Size = New System.Drawing.Size(104, 44)
        Me.btnemprego.TabIndex = 1
        Me.btnemprego.Text = "Pedir Emprego"
        Me.btnemprego.UseVisualStyleBackColor = True
        '
        'btnentrega
        '
        Me.btnentrega.Location = New System.Drawing.Point(12, 186)
        Me.btnentrega.Name = "btnentrega"
        Me.btnentrega.Size = New System.Drawing.Size(118, 34)
        Me.btnentrega.TabIndex = 2
        Me.btnentrega.Text = "Entregar comida"
        Me.btnentrega.UseVisualStyleBackColor = True
        Me.btnentrega.Visible = False
        '
        'btnpromo
        '
        Me.btnpromo.Location = New System.Drawing.Point(161, 186)
        Me.btnpromo.Name = "btnpromo"
        Me.btnpromo.Size = New System.Drawing.Size(116, 34)
        Me.btnpromo.TabIndex = 3
        Me.btnpromo.Text = "pedir promoção"
        Me.btnpromo.UseVisualStyleBackColor = True
        Me.btnpromo.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'padaria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(309, 279)
        Me.Controls.Add(Me.btnpromo)
        Me.Controls.Add(Me.btnentrega)
        Me.Controls.Add(Me.btnemprego)
        Me.Controls.Add(Me.Button1)
        Me.Name = "padaria"
        Me.Text = "padaria"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents btnemprego As Button
    Friend WithEvents btnentrega As Button
    Friend WithEvents btnpromo As Button
    Friend WithEvents Timer1 As Timer
End Class
