<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Déversoirs_en_régime_noyé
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Déversoirs_en_régime_noyé))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Q = New System.Windows.Forms.TextBox()
        Me.H = New System.Windows.Forms.TextBox()
        Me.L = New System.Windows.Forms.TextBox()
        Me.G = New System.Windows.Forms.TextBox()
        Me.µ = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(178, 221)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Calculer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(37, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "µ coefficient de débit"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(37, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "g en m/s²"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(37, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "L en m"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(37, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "H en m"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(37, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Q en m3/s"
        '
        'Q
        '
        Me.Q.BackColor = System.Drawing.Color.Yellow
        Me.Q.Location = New System.Drawing.Point(350, 149)
        Me.Q.Name = "Q"
        Me.Q.Size = New System.Drawing.Size(100, 20)
        Me.Q.TabIndex = 2
        '
        'H
        '
        Me.H.Location = New System.Drawing.Point(350, 121)
        Me.H.Name = "H"
        Me.H.Size = New System.Drawing.Size(100, 20)
        Me.H.TabIndex = 2
        '
        'L
        '
        Me.L.Location = New System.Drawing.Point(350, 88)
        Me.L.Name = "L"
        Me.L.Size = New System.Drawing.Size(100, 20)
        Me.L.TabIndex = 2
        '
        'G
        '
        Me.G.Location = New System.Drawing.Point(350, 59)
        Me.G.Name = "G"
        Me.G.Size = New System.Drawing.Size(100, 20)
        Me.G.TabIndex = 2
        '
        'µ
        '
        Me.µ.Location = New System.Drawing.Point(350, 26)
        Me.µ.Name = "µ"
        Me.µ.Size = New System.Drawing.Size(100, 20)
        Me.µ.TabIndex = 2
        '
        'Déversoirs_en_régime_noyé
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(477, 267)
        Me.Controls.Add(Me.µ)
        Me.Controls.Add(Me.G)
        Me.Controls.Add(Me.L)
        Me.Controls.Add(Me.H)
        Me.Controls.Add(Me.Q)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Déversoirs_en_régime_noyé"
        Me.Text = "Déversoirs_en_régime_noyé"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Q As TextBox
    Friend WithEvents H As TextBox
    Friend WithEvents L As TextBox
    Friend WithEvents G As TextBox
    Friend WithEvents µ As TextBox
End Class
