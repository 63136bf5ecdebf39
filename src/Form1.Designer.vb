<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form sostituisce il metodo Dispose per pulire l'elenco dei componenti.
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Corn = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ridim = New System.Windows.Forms.PictureBox()
        Me.imm = New System.Windows.Forms.PictureBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Corn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ridim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Corn
        '
        Me.Corn.BackColor = System.Drawing.Color.Black
        Me.Corn.Location = New System.Drawing.Point(1, 1)
        Me.Corn.Name = "Corn"
        Me.Corn.Size = New System.Drawing.Size(332, 332)
        Me.Corn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Corn.TabIndex = 0
        Me.Corn.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(796, 199)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(799, 238)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(52, 17)
        Me.ListBox1.TabIndex = 3
        Me.ListBox1.Visible = False
        '
        'ridim
        '
        Me.ridim.BackColor = System.Drawing.Color.Black
        Me.ridim.Location = New System.Drawing.Point(1, 1)
        Me.ridim.Name = "ridim"
        Me.ridim.Size = New System.Drawing.Size(160, 178)
        Me.ridim.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ridim.TabIndex = 5
        Me.ridim.TabStop = False
        '
        'imm
        '
        Me.imm.Location = New System.Drawing.Point(667, 496)
        Me.imm.Name = "imm"
        Me.imm.Size = New System.Drawing.Size(680, 1024)
        Me.imm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imm.TabIndex = 6
        Me.imm.TabStop = False
        Me.imm.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 1500
        '
        'Timer3
        '
        Me.Timer3.Interval = 30
        '
        'Timer4
        '
        Me.Timer4.Interval = 10
        '
        'Timer5
        '
        Me.Timer5.Interval = 1500
        '
        'Timer6
        '
        Me.Timer6.Interval = 1500
        '
        'Timer8
        '
        Me.Timer8.Interval = 200
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(332, 332)
        Me.Controls.Add(Me.imm)
        Me.Controls.Add(Me.ridim)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Corn)
        Me.Enabled = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        CType(Me.Corn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ridim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Corn As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ridim As System.Windows.Forms.PictureBox
    Friend WithEvents imm As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents Timer8 As System.Windows.Forms.Timer

End Class
