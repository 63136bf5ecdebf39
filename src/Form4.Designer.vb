<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.components = New System.ComponentModel.Container
        Me.ridim = New System.Windows.Forms.PictureBox
        Me.Corn = New System.Windows.Forms.PictureBox
        Me.imm = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.ridim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Corn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ridim
        '
        Me.ridim.BackColor = System.Drawing.Color.Black
        Me.ridim.Location = New System.Drawing.Point(1, 1)
        Me.ridim.Name = "ridim"
        Me.ridim.Size = New System.Drawing.Size(160, 178)
        Me.ridim.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ridim.TabIndex = 6
        Me.ridim.TabStop = False
        '
        'Corn
        '
        Me.Corn.BackColor = System.Drawing.Color.Black
        Me.Corn.Location = New System.Drawing.Point(1, 1)
        Me.Corn.Name = "Corn"
        Me.Corn.Size = New System.Drawing.Size(295, 299)
        Me.Corn.TabIndex = 7
        Me.Corn.TabStop = False
        '
        'imm
        '
        Me.imm.Location = New System.Drawing.Point(697, 460)
        Me.imm.Name = "imm"
        Me.imm.Size = New System.Drawing.Size(116, 123)
        Me.imm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imm.TabIndex = 8
        Me.imm.TabStop = False
        Me.imm.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1500
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(332, 332)
        Me.Controls.Add(Me.imm)
        Me.Controls.Add(Me.ridim)
        Me.Controls.Add(Me.Corn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form4"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.TopMost = True
        CType(Me.ridim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Corn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ridim As System.Windows.Forms.PictureBox
    Friend WithEvents Corn As System.Windows.Forms.PictureBox
    Friend WithEvents imm As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
