<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSwb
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSwb))
        Me.cmdViewG = New System.Windows.Forms.Button
        Me.cmdSearchG = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdViewG
        '
        Me.cmdViewG.BackColor = System.Drawing.Color.PowderBlue
        Me.cmdViewG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdViewG.Image = CType(resources.GetObject("cmdViewG.Image"), System.Drawing.Image)
        Me.cmdViewG.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdViewG.Location = New System.Drawing.Point(171, 76)
        Me.cmdViewG.Name = "cmdViewG"
        Me.cmdViewG.Size = New System.Drawing.Size(181, 23)
        Me.cmdViewG.TabIndex = 0
        Me.cmdViewG.Text = "&View Geological Info"
        Me.cmdViewG.UseVisualStyleBackColor = False
        '
        'cmdSearchG
        '
        Me.cmdSearchG.BackColor = System.Drawing.Color.PowderBlue
        Me.cmdSearchG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSearchG.Image = CType(resources.GetObject("cmdSearchG.Image"), System.Drawing.Image)
        Me.cmdSearchG.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSearchG.Location = New System.Drawing.Point(171, 115)
        Me.cmdSearchG.Name = "cmdSearchG"
        Me.cmdSearchG.Size = New System.Drawing.Size(181, 23)
        Me.cmdSearchG.TabIndex = 1
        Me.cmdSearchG.Text = "&Search Geological Info"
        Me.cmdSearchG.UseVisualStyleBackColor = False
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.PowderBlue
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Image = CType(resources.GetObject("cmdExit.Image"), System.Drawing.Image)
        Me.cmdExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExit.Location = New System.Drawing.Point(171, 154)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(181, 23)
        Me.cmdExit.TabIndex = 2
        Me.cmdExit.Text = "E&xit Application"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 34)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(153, 195)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'frmSwb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(373, 276)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdSearchG)
        Me.Controls.Add(Me.cmdViewG)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(477, 396)
        Me.MinimizeBox = False
        Me.Name = "frmSwb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Main Menu "
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdViewG As System.Windows.Forms.Button
    Friend WithEvents cmdSearchG As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
