<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Déversoirs_à_seuils_épais
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Déversoirs_à_seuils_épais))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Q = New System.Windows.Forms.TextBox()
        Me.G = New System.Windows.Forms.TextBox()
        Me.H = New System.Windows.Forms.TextBox()
        Me.K = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.B = New System.Windows.Forms.TextBox()
        Me.µ = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.L = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(202, 279)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 56
        Me.Button1.Text = "Calculer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Q
        '
        Me.Q.BackColor = System.Drawing.Color.Yellow
        Me.Q.Location = New System.Drawing.Point(279, 234)
        Me.Q.Name = "Q"
        Me.Q.Size = New System.Drawing.Size(183, 20)
        Me.Q.TabIndex = 50
        '
        'G
        '
        Me.G.Location = New System.Drawing.Point(279, 128)
        Me.G.Name = "G"
        Me.G.Size = New System.Drawing.Size(183, 20)
        Me.G.TabIndex = 51
        '
        'H
        '
        Me.H.Location = New System.Drawing.Point(279, 90)
        Me.H.Name = "H"
        Me.H.Size = New System.Drawing.Size(183, 20)
        Me.H.TabIndex = 52
        '
        'K
        '
        Me.K.BackColor = System.Drawing.Color.Yellow
        Me.K.Location = New System.Drawing.Point(279, 202)
        Me.K.Name = "K"
        Me.K.Size = New System.Drawing.Size(183, 20)
        Me.K.TabIndex = 53
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(55, 205)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "K Coefficient adimensionnel"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(55, 237)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 13)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "Débit Q en m3/s"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(55, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 13)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "L'accéleration : g en m/s²"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(55, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "H en m"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(55, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "µ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(55, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "B en m"
        '
        'B
        '
        Me.B.BackColor = System.Drawing.Color.White
        Me.B.Location = New System.Drawing.Point(279, 15)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(183, 20)
        Me.B.TabIndex = 53
        '
        'µ
        '
        Me.µ.Location = New System.Drawing.Point(279, 55)
        Me.µ.Name = "µ"
        Me.µ.Size = New System.Drawing.Size(183, 20)
        Me.µ.TabIndex = 52
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(55, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "L en m"
        '
        'L
        '
        Me.L.Location = New System.Drawing.Point(279, 161)
        Me.L.Name = "L"
        Me.L.Size = New System.Drawing.Size(183, 20)
        Me.L.TabIndex = 51
        '
        'Déversoirs_à_seuils_épais
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FloralWhite
        Me.ClientSize = New System.Drawing.Size(529, 321)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Q)
        Me.Controls.Add(Me.L)
        Me.Controls.Add(Me.G)
        Me.Controls.Add(Me.µ)
        Me.Controls.Add(Me.H)
        Me.Controls.Add(Me.B)
        Me.Controls.Add(Me.K)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Déversoirs_à_seuils_épais"
        Me.Text = "Déversoirs_à_seuils_épais"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Q As TextBox
    Friend WithEvents G As TextBox
    Friend WithEvents H As TextBox
    Friend WithEvents K As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents B As TextBox
    Friend WithEvents µ As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents L As TextBox
End Class
