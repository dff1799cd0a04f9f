<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ELARGISSEMENT_BRUSQUE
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ELARGISSEMENT_BRUSQUE))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PS = New System.Windows.Forms.TextBox()
        Me.G = New System.Windows.Forms.TextBox()
        Me.V = New System.Windows.Forms.TextBox()
        Me.K = New System.Windows.Forms.TextBox()
        Me.A2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.A1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(220, 256)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Calculer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PS
        '
        Me.PS.BackColor = System.Drawing.Color.Yellow
        Me.PS.Location = New System.Drawing.Point(291, 208)
        Me.PS.Name = "PS"
        Me.PS.Size = New System.Drawing.Size(183, 20)
        Me.PS.TabIndex = 9
        '
        'G
        '
        Me.G.Location = New System.Drawing.Point(291, 133)
        Me.G.Name = "G"
        Me.G.Size = New System.Drawing.Size(183, 20)
        Me.G.TabIndex = 10
        '
        'V
        '
        Me.V.Location = New System.Drawing.Point(291, 97)
        Me.V.Name = "V"
        Me.V.Size = New System.Drawing.Size(183, 20)
        Me.V.TabIndex = 11
        '
        'K
        '
        Me.K.BackColor = System.Drawing.Color.Yellow
        Me.K.Location = New System.Drawing.Point(291, 159)
        Me.K.Name = "K"
        Me.K.Size = New System.Drawing.Size(183, 20)
        Me.K.TabIndex = 12
        '
        'A2
        '
        Me.A2.Location = New System.Drawing.Point(291, 71)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(183, 20)
        Me.A2.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(67, 166)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "K Coefficient adimensionnel"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(67, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Section A2 en m²"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(67, 211)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(162, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Perte de charge  singulière  en m"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(67, 140)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "L'accéleration : g en m/s²"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(67, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Vitesse en m/s"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(67, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Section A1 en m²"
        '
        'A1
        '
        Me.A1.Location = New System.Drawing.Point(291, 31)
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(183, 20)
        Me.A1.TabIndex = 13
        '
        'ELARGISSEMENT_BRUSQUE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(523, 308)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PS)
        Me.Controls.Add(Me.G)
        Me.Controls.Add(Me.V)
        Me.Controls.Add(Me.K)
        Me.Controls.Add(Me.A1)
        Me.Controls.Add(Me.A2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ELARGISSEMENT_BRUSQUE"
        Me.Text = "ELARGISSEMENT_BRUSQUE"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As Button
    Friend WithEvents PS As TextBox
    Friend WithEvents G As TextBox
    Friend WithEvents V As TextBox
    Friend WithEvents K As TextBox
    Friend WithEvents A2 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents A1 As TextBox
End Class
