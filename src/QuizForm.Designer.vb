<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuizForm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Bt = New System.Windows.Forms.Button()
        Me.Ab = New System.Windows.Forms.Button()
        Me.Bb = New System.Windows.Forms.Button()
        Me.Cb = New System.Windows.Forms.Button()
        Me.Db = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 17)
        Me.Label1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 17)
        Me.Label2.TabIndex = 5
        '
        'Bt
        '
        Me.Bt.BackColor = System.Drawing.Color.SteelBlue
        Me.Bt.Font = New System.Drawing.Font("Bahnschrift SemiCondensed", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt.ForeColor = System.Drawing.Color.White
        Me.Bt.Location = New System.Drawing.Point(465, 159)
        Me.Bt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Bt.Name = "Bt"
        Me.Bt.Size = New System.Drawing.Size(103, 47)
        Me.Bt.TabIndex = 10
        Me.Bt.Text = "DONE"
        Me.Bt.UseVisualStyleBackColor = False
        '
        'Ab
        '
        Me.Ab.BackColor = System.Drawing.Color.White
        Me.Ab.Font = New System.Drawing.Font("Bahnschrift SemiCondensed", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ab.ForeColor = System.Drawing.Color.Black
        Me.Ab.Location = New System.Drawing.Point(12, 152)
        Me.Ab.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Ab.Name = "Ab"
        Me.Ab.Size = New System.Drawing.Size(103, 59)
        Me.Ab.TabIndex = 11
        Me.Ab.Text = "A"
        Me.Ab.UseVisualStyleBackColor = False
        '
        'Bb
        '
        Me.Bb.BackColor = System.Drawing.Color.White
        Me.Bb.Font = New System.Drawing.Font("Bahnschrift SemiCondensed", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bb.ForeColor = System.Drawing.Color.Black
        Me.Bb.Location = New System.Drawing.Point(121, 152)
        Me.Bb.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Bb.Name = "Bb"
        Me.Bb.Size = New System.Drawing.Size(103, 59)
        Me.Bb.TabIndex = 12
        Me.Bb.Text = "B"
        Me.Bb.UseVisualStyleBackColor = False
        '
        'Cb
        '
        Me.Cb.BackColor = System.Drawing.Color.White
        Me.Cb.Font = New System.Drawing.Font("Bahnschrift SemiCondensed", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cb.ForeColor = System.Drawing.Color.Black
        Me.Cb.Location = New System.Drawing.Point(230, 152)
        Me.Cb.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Cb.Name = "Cb"
        Me.Cb.Size = New System.Drawing.Size(103, 59)
        Me.Cb.TabIndex = 13
        Me.Cb.Text = "C"
        Me.Cb.UseVisualStyleBackColor = False
        '
        'Db
        '
        Me.Db.BackColor = System.Drawing.Color.White
        Me.Db.Font = New System.Drawing.Font("Bahnschrift SemiCondensed", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Db.ForeColor = System.Drawing.Color.Black
        Me.Db.Location = New System.Drawing.Point(339, 152)
        Me.Db.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Db.Name = "Db"
        Me.Db.Size = New System.Drawing.Size(103, 59)
        Me.Db.TabIndex = 14
        Me.Db.Text = "D"
        Me.Db.UseVisualStyleBackColor = False
        '
        'QuizForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(580, 223)
        Me.Controls.Add(Me.Db)
        Me.Controls.Add(Me.Cb)
        Me.Controls.Add(Me.Bb)
        Me.Controls.Add(Me.Ab)
        Me.Controls.Add(Me.Bt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "QuizForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Easy"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Bt As Button
    Friend WithEvents Ab As Button
    Friend WithEvents Bb As Button
    Friend WithEvents Cb As Button
    Friend WithEvents Db As Button
End Class
