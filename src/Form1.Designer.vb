<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ScoreLabel1 = New System.Windows.Forms.Label()
        Me.ScoreLabel2 = New System.Windows.Forms.Label()
        Me.ScoreLabel3 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Black
        Me.Button1.Font = New System.Drawing.Font("Bahnschrift Condensed", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Turquoise
        Me.Button1.Location = New System.Drawing.Point(24, 57)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(139, 66)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "EASY"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Black
        Me.Button2.Font = New System.Drawing.Font("Bahnschrift Condensed", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.PeachPuff
        Me.Button2.Location = New System.Drawing.Point(243, 57)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(139, 66)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "MEDIUM"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Black
        Me.Button3.Font = New System.Drawing.Font("Bahnschrift Condensed", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Lime
        Me.Button3.Location = New System.Drawing.Point(468, 57)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(139, 66)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "HARD"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ScoreLabel1
        '
        Me.ScoreLabel1.AutoSize = True
        Me.ScoreLabel1.BackColor = System.Drawing.Color.Black
        Me.ScoreLabel1.Font = New System.Drawing.Font("Bahnschrift SemiBold Condensed", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScoreLabel1.ForeColor = System.Drawing.Color.White
        Me.ScoreLabel1.Location = New System.Drawing.Point(59, 125)
        Me.ScoreLabel1.Name = "ScoreLabel1"
        Me.ScoreLabel1.Size = New System.Drawing.Size(64, 29)
        Me.ScoreLabel1.TabIndex = 3
        Me.ScoreLabel1.Text = "SCORE"
        '
        'ScoreLabel2
        '
        Me.ScoreLabel2.AutoSize = True
        Me.ScoreLabel2.BackColor = System.Drawing.Color.Black
        Me.ScoreLabel2.Font = New System.Drawing.Font("Bahnschrift SemiBold Condensed", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScoreLabel2.ForeColor = System.Drawing.Color.White
        Me.ScoreLabel2.Location = New System.Drawing.Point(279, 125)
        Me.ScoreLabel2.Name = "ScoreLabel2"
        Me.ScoreLabel2.Size = New System.Drawing.Size(64, 29)
        Me.ScoreLabel2.TabIndex = 4
        Me.ScoreLabel2.Text = "SCORE"
        '
        'ScoreLabel3
        '
        Me.ScoreLabel3.AutoSize = True
        Me.ScoreLabel3.BackColor = System.Drawing.Color.Black
        Me.ScoreLabel3.Font = New System.Drawing.Font("Bahnschrift SemiBold Condensed", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScoreLabel3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ScoreLabel3.Location = New System.Drawing.Point(502, 125)
        Me.ScoreLabel3.Name = "ScoreLabel3"
        Me.ScoreLabel3.Size = New System.Drawing.Size(64, 29)
        Me.ScoreLabel3.TabIndex = 5
        Me.ScoreLabel3.Text = "SCORE"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Black
        Me.Button4.Font = New System.Drawing.Font("Bahnschrift Condensed", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Yellow
        Me.Button4.Location = New System.Drawing.Point(243, 199)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(139, 64)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "TOTALSCORE"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox1.Font = New System.Drawing.Font("Bahnschrift SemiCondensed", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 28
        Me.ListBox1.Location = New System.Drawing.Point(267, 271)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(76, 40)
        Me.ListBox1.TabIndex = 7
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(637, 327)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.ScoreLabel3)
        Me.Controls.Add(Me.ScoreLabel2)
        Me.Controls.Add(Me.ScoreLabel1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QuizBee"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents ScoreLabel1 As Label
    Friend WithEvents ScoreLabel2 As Label
    Friend WithEvents ScoreLabel3 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents ListBox1 As ListBox
End Class
