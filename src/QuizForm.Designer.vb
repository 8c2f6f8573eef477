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
        Me.DoneButton = New System.Windows.Forms.Button()
        Me.ButtonA = New System.Windows.Forms.Button()
        Me.ButtonB = New System.Windows.Forms.Button()
        Me.ButtonC = New System.Windows.Forms.Button()
        Me.ButtonD = New System.Windows.Forms.Button()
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
        'DoneButton
        '
        Me.DoneButton.BackColor = System.Drawing.Color.SteelBlue
        Me.DoneButton.Font = New System.Drawing.Font("Bahnschrift SemiCondensed", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoneButton.ForeColor = System.Drawing.Color.White
        Me.DoneButton.Location = New System.Drawing.Point(465, 159)
        Me.DoneButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DoneButton.Name = "DoneButton"
        Me.DoneButton.Size = New System.Drawing.Size(103, 47)
        Me.DoneButton.TabIndex = 10
        Me.DoneButton.Text = "DONE"
        Me.DoneButton.UseVisualStyleBackColor = False
        '
        'ButtonA
        '
        Me.ButtonA.BackColor = System.Drawing.Color.White
        Me.ButtonA.Font = New System.Drawing.Font("Bahnschrift SemiCondensed", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonA.ForeColor = System.Drawing.Color.Black
        Me.ButtonA.Location = New System.Drawing.Point(12, 152)
        Me.ButtonA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonA.Name = "ButtonA"
        Me.ButtonA.Size = New System.Drawing.Size(103, 59)
        Me.ButtonA.TabIndex = 11
        Me.ButtonA.Text = "A"
        Me.ButtonA.UseVisualStyleBackColor = False
        '
        'ButtonB
        '
        Me.ButtonB.BackColor = System.Drawing.Color.White
        Me.ButtonB.Font = New System.Drawing.Font("Bahnschrift SemiCondensed", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonB.ForeColor = System.Drawing.Color.Black
        Me.ButtonB.Location = New System.Drawing.Point(121, 152)
        Me.ButtonB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonB.Name = "ButtonB"
        Me.ButtonB.Size = New System.Drawing.Size(103, 59)
        Me.ButtonB.TabIndex = 12
        Me.ButtonB.Text = "B"
        Me.ButtonB.UseVisualStyleBackColor = False
        '
        'ButtonC
        '
        Me.ButtonC.BackColor = System.Drawing.Color.White
        Me.ButtonC.Font = New System.Drawing.Font("Bahnschrift SemiCondensed", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonC.ForeColor = System.Drawing.Color.Black
        Me.ButtonC.Location = New System.Drawing.Point(230, 152)
        Me.ButtonC.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonC.Name = "ButtonC"
        Me.ButtonC.Size = New System.Drawing.Size(103, 59)
        Me.ButtonC.TabIndex = 13
        Me.ButtonC.Text = "C"
        Me.ButtonC.UseVisualStyleBackColor = False
        '
        'ButtonD
        '
        Me.ButtonD.BackColor = System.Drawing.Color.White
        Me.ButtonD.Font = New System.Drawing.Font("Bahnschrift SemiCondensed", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonD.ForeColor = System.Drawing.Color.Black
        Me.ButtonD.Location = New System.Drawing.Point(339, 152)
        Me.ButtonD.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonD.Name = "ButtonD"
        Me.ButtonD.Size = New System.Drawing.Size(103, 59)
        Me.ButtonD.TabIndex = 14
        Me.ButtonD.Text = "D"
        Me.ButtonD.UseVisualStyleBackColor = False
        '
        'QuizForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(580, 223)
        Me.Controls.Add(Me.ButtonD)
        Me.Controls.Add(Me.ButtonC)
        Me.Controls.Add(Me.ButtonB)
        Me.Controls.Add(Me.ButtonA)
        Me.Controls.Add(Me.DoneButton)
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
    Friend WithEvents DoneButton As Button
    Friend WithEvents ButtonA As Button
    Friend WithEvents ButtonB As Button
    Friend WithEvents ButtonC As Button
    Friend WithEvents ButtonD As Button
End Class
