<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Acceuil
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Acceuil))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btOn = New System.Windows.Forms.Button()
        Me.btOff = New System.Windows.Forms.Button()
        Me.boxAjustePriod = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Tester = New System.Windows.Forms.Button()
        Me.HP1 = New System.Windows.Forms.PictureBox()
        Me.HP2 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HP2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 154)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Duration of protection"
        '
        'btOn
        '
        Me.btOn.BackColor = System.Drawing.Color.Lime
        Me.btOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btOn.Location = New System.Drawing.Point(128, 185)
        Me.btOn.Name = "btOn"
        Me.btOn.Size = New System.Drawing.Size(66, 23)
        Me.btOn.TabIndex = 5
        Me.btOn.Text = "Activate"
        Me.btOn.UseVisualStyleBackColor = False
        '
        'btOff
        '
        Me.btOff.BackColor = System.Drawing.Color.Tomato
        Me.btOff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOff.Location = New System.Drawing.Point(200, 185)
        Me.btOff.Name = "btOff"
        Me.btOff.Size = New System.Drawing.Size(66, 23)
        Me.btOff.TabIndex = 6
        Me.btOff.Text = "Off"
        Me.btOff.UseVisualStyleBackColor = False
        '
        'boxAjustePriod
        '
        Me.boxAjustePriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxAjustePriod.FormattingEnabled = True
        Me.boxAjustePriod.Items.AddRange(New Object() {"1 heur", "4 heurs", "8 heurs", "12 heurs", "24 heurs", "48 heurs"})
        Me.boxAjustePriod.Location = New System.Drawing.Point(149, 151)
        Me.boxAjustePriod.Name = "boxAjustePriod"
        Me.boxAjustePriod.Size = New System.Drawing.Size(121, 21)
        Me.boxAjustePriod.TabIndex = 8
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(24, 50)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 77)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'Tester
        '
        Me.Tester.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Tester.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tester.Location = New System.Drawing.Point(15, 186)
        Me.Tester.Name = "Tester"
        Me.Tester.Size = New System.Drawing.Size(43, 23)
        Me.Tester.TabIndex = 10
        Me.Tester.Text = "TEST"
        Me.Tester.UseVisualStyleBackColor = False
        '
        'HP1
        '
        Me.HP1.Image = CType(resources.GetObject("HP1.Image"), System.Drawing.Image)
        Me.HP1.Location = New System.Drawing.Point(130, 4)
        Me.HP1.Name = "HP1"
        Me.HP1.Size = New System.Drawing.Size(140, 141)
        Me.HP1.TabIndex = 11
        Me.HP1.TabStop = False
        '
        'HP2
        '
        Me.HP2.Image = CType(resources.GetObject("HP2.Image"), System.Drawing.Image)
        Me.HP2.InitialImage = Nothing
        Me.HP2.Location = New System.Drawing.Point(130, 4)
        Me.HP2.Name = "HP2"
        Me.HP2.Size = New System.Drawing.Size(140, 140)
        Me.HP2.TabIndex = 12
        Me.HP2.TabStop = False
        '
        'Acceuil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(292, 226)
        Me.Controls.Add(Me.HP2)
        Me.Controls.Add(Me.HP1)
        Me.Controls.Add(Me.Tester)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.boxAjustePriod)
        Me.Controls.Add(Me.btOff)
        Me.Controls.Add(Me.btOn)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Acceuil"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mosquito Expert 2.0"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HP2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btOn As System.Windows.Forms.Button
    Friend WithEvents btOff As System.Windows.Forms.Button
    Friend WithEvents boxAjustePriod As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Tester As System.Windows.Forms.Button
    Friend WithEvents HP1 As System.Windows.Forms.PictureBox
    Friend WithEvents HP2 As System.Windows.Forms.PictureBox

End Class
