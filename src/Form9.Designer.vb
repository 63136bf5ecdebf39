<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form9))
    Me.TextBox13 = New System.Windows.Forms.TextBox
    Me.Label66 = New System.Windows.Forms.Label
    Me.Button1 = New System.Windows.Forms.Button
    Me.PictureBox1 = New System.Windows.Forms.PictureBox
    Me.Button2 = New System.Windows.Forms.Button
    Me.Label64 = New System.Windows.Forms.Label
    Me.PictureBox26 = New System.Windows.Forms.PictureBox
    Me.Label65 = New System.Windows.Forms.Label
    Me.PictureBox27 = New System.Windows.Forms.PictureBox
    Me.PictureBox2 = New System.Windows.Forms.PictureBox
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'TextBox13
    '
    Me.TextBox13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox13.Location = New System.Drawing.Point(21, 99)
    Me.TextBox13.Name = "TextBox13"
    Me.TextBox13.Size = New System.Drawing.Size(368, 21)
    Me.TextBox13.TabIndex = 1
    '
    'Label66
    '
    Me.Label66.AutoSize = True
    Me.Label66.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label66.Location = New System.Drawing.Point(18, 83)
    Me.Label66.Name = "Label66"
    Me.Label66.Size = New System.Drawing.Size(61, 13)
    Me.Label66.TabIndex = 91
    Me.Label66.Text = "Password"
    '
    'Button1
    '
    Me.Button1.Enabled = False
    Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button1.Location = New System.Drawing.Point(335, 141)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(64, 25)
    Me.Button1.TabIndex = 93
    Me.Button1.Text = "Ok"
    Me.Button1.UseVisualStyleBackColor = True
    '
    'PictureBox1
    '
    Me.PictureBox1.BackColor = System.Drawing.Color.Silver
    Me.PictureBox1.Location = New System.Drawing.Point(-5, 135)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(439, 1)
    Me.PictureBox1.TabIndex = 97
    Me.PictureBox1.TabStop = False
    '
    'Button2
    '
    Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button2.Location = New System.Drawing.Point(262, 141)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(67, 25)
    Me.Button2.TabIndex = 98
    Me.Button2.Text = "Annulla"
    Me.Button2.UseVisualStyleBackColor = True
    '
    'Label64
    '
    Me.Label64.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label64.ForeColor = System.Drawing.Color.Black
    Me.Label64.Location = New System.Drawing.Point(28, 38)
    Me.Label64.Name = "Label64"
    Me.Label64.Size = New System.Drawing.Size(335, 39)
    Me.Label64.TabIndex = 94
    Me.Label64.Text = "Digitare la password per modificare le impostazioni e visualizzare la cartella de" & _
        "lle immagini."
    '
    'PictureBox26
    '
    Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
    Me.PictureBox26.Location = New System.Drawing.Point(29, 17)
    Me.PictureBox26.Name = "PictureBox26"
    Me.PictureBox26.Size = New System.Drawing.Size(16, 14)
    Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox26.TabIndex = 95
    Me.PictureBox26.TabStop = False
    '
    'Label65
    '
    Me.Label65.AutoSize = True
    Me.Label65.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label65.ForeColor = System.Drawing.Color.Black
    Me.Label65.Location = New System.Drawing.Point(49, 18)
    Me.Label65.Name = "Label65"
    Me.Label65.Size = New System.Drawing.Size(33, 13)
    Me.Label65.TabIndex = 96
    Me.Label65.Text = "Nota"
    '
    'PictureBox27
    '
    Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
    Me.PictureBox27.Location = New System.Drawing.Point(369, 12)
    Me.PictureBox27.Name = "PictureBox27"
    Me.PictureBox27.Size = New System.Drawing.Size(30, 40)
    Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox27.TabIndex = 99
    Me.PictureBox27.TabStop = False
    '
    'PictureBox2
    '
    Me.PictureBox2.BackColor = System.Drawing.SystemColors.Control
    Me.PictureBox2.Location = New System.Drawing.Point(-5, 135)
    Me.PictureBox2.Name = "PictureBox2"
    Me.PictureBox2.Size = New System.Drawing.Size(439, 66)
    Me.PictureBox2.TabIndex = 100
    Me.PictureBox2.TabStop = False
    '
    'Form9
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(413, 172)
    Me.ControlBox = False
    Me.Controls.Add(Me.PictureBox27)
    Me.Controls.Add(Me.Button2)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.Label65)
    Me.Controls.Add(Me.PictureBox26)
    Me.Controls.Add(Me.Label64)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.TextBox13)
    Me.Controls.Add(Me.Label66)
    Me.Controls.Add(Me.PictureBox2)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.MaximizeBox = False
    Me.MaximumSize = New System.Drawing.Size(419, 200)
    Me.MinimizeBox = False
    Me.MinimumSize = New System.Drawing.Size(419, 200)
    Me.Name = "Form9"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Password"
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
