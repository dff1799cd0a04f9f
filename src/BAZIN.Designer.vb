<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BAZIN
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BAZIN))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.H = New System.Windows.Forms.TextBox()
        Me.G = New System.Windows.Forms.TextBox()
        Me.P = New System.Windows.Forms.TextBox()
        Me.µ = New System.Windows.Forms.TextBox()
        Me.Q = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(190, 179)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Calculer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(69, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "H en m"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(69, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "g en m/s²"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(69, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "P en m"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(69, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "µ coefficient de débit "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(69, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Débit rn m3/s"
        '
        'H
        '
        Me.H.Location = New System.Drawing.Point(343, 15)
        Me.H.Name = "H"
        Me.H.Size = New System.Drawing.Size(147, 20)
        Me.H.TabIndex = 2
        '
        'G
        '
        Me.G.Location = New System.Drawing.Point(343, 45)
        Me.G.Name = "G"
        Me.G.Size = New System.Drawing.Size(147, 20)
        Me.G.TabIndex = 2
        '
        'P
        '
        Me.P.Location = New System.Drawing.Point(343, 77)
        Me.P.Name = "P"
        Me.P.Size = New System.Drawing.Size(147, 20)
        Me.P.TabIndex = 2
        '
        'µ
        '
        Me.µ.BackColor = System.Drawing.Color.Yellow
        Me.µ.Location = New System.Drawing.Point(343, 103)
        Me.µ.Name = "µ"
        Me.µ.Size = New System.Drawing.Size(147, 20)
        Me.µ.TabIndex = 2
        '
        'Q
        '
        Me.Q.BackColor = System.Drawing.Color.Yellow
        Me.Q.Location = New System.Drawing.Point(343, 139)
        Me.Q.Name = "Q"
        Me.Q.Size = New System.Drawing.Size(147, 20)
        Me.Q.TabIndex = 2
        '
        'BAZIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(502, 222)
        Me.Controls.Add(Me.Q)
        Me.Controls.Add(Me.µ)
        Me.Controls.Add(Me.P)
        Me.Controls.Add(Me.G)
        Me.Controls.Add(Me.H)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "BAZIN"
        Me.ShowIcon = False
        Me.Text = "BAZIN"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents H As TextBox
    Friend WithEvents G As TextBox
    Friend WithEvents P As TextBox
    Friend WithEvents µ As TextBox
    Friend WithEvents Q As TextBox
End Class
