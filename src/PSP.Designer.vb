<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PSP
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PSP))
        Me.PIC1 = New System.Windows.Forms.PictureBox
        Me.ICON0 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PIC0 = New System.Windows.Forms.PictureBox
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ICON0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PIC1
        '
        Me.PIC1.BackColor = System.Drawing.Color.Transparent
        Me.PIC1.Location = New System.Drawing.Point(174, 30)
        Me.PIC1.Name = "PIC1"
        Me.PIC1.Size = New System.Drawing.Size(483, 276)
        Me.PIC1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC1.TabIndex = 0
        Me.PIC1.TabStop = False
        '
        'ICON0
        '
        Me.ICON0.Location = New System.Drawing.Point(188, 120)
        Me.ICON0.Name = "ICON0"
        Me.ICON0.Size = New System.Drawing.Size(144, 80)
        Me.ICON0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ICON0.TabIndex = 1
        Me.ICON0.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(341, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 19)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Press START to close"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Location = New System.Drawing.Point(628, 326)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 16)
        Me.Label3.TabIndex = 4
        '
        'PIC0
        '
        Me.PIC0.BackColor = System.Drawing.Color.Transparent
        Me.PIC0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PIC0.Location = New System.Drawing.Point(339, 120)
        Me.PIC0.Name = "PIC0"
        Me.PIC0.Size = New System.Drawing.Size(310, 180)
        Me.PIC0.TabIndex = 5
        Me.PIC0.TabStop = False
        Me.PIC0.Visible = False
        '
        'PSP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(827, 362)
        Me.Controls.Add(Me.PIC0)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ICON0)
        Me.Controls.Add(Me.PIC1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "PSP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Full Eboot.pbp Preview"
        Me.TransparencyKey = System.Drawing.Color.Maroon
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ICON0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PIC1 As System.Windows.Forms.PictureBox
    Friend WithEvents ICON0 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PIC0 As System.Windows.Forms.PictureBox
End Class
