<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mucp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mucp))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.curn = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = Global.CoreGUI.My.Resources.Resources.cwTB
        Me.PictureBox1.Location = New System.Drawing.Point(13, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'curn
        '
        Me.curn.AutoSize = True
        Me.curn.Font = New System.Drawing.Font("Calibri", 20.0!)
        Me.curn.Location = New System.Drawing.Point(148, 13)
        Me.curn.Name = "curn"
        Me.curn.Size = New System.Drawing.Size(159, 33)
        Me.curn.TabIndex = 1
        Me.curn.Text = "Please wait..."
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 16.0!)
        Me.Label1.Location = New System.Drawing.Point(149, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(506, 245)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Please wait..."
        '
        'mucp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(667, 300)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.curn)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "mucp"
        Me.Text = "User Panel"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents curn As Label
    Friend WithEvents Label1 As Label
End Class
