Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CHANGEMENT_DE_DIRECTION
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
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(CHANGEMENT_DE_DIRECTION))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PS = New System.Windows.Forms.TextBox()
        Me.G = New System.Windows.Forms.TextBox()
        Me.TETTA = New System.Windows.Forms.TextBox()
        Me.V = New System.Windows.Forms.TextBox()
        Me.K = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.R = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.D = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(216, 270)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 54
        Me.Button1.Text = "Calculer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PS
        '
        Me.PS.BackColor = System.Drawing.Color.Yellow
        Me.PS.Location = New System.Drawing.Point(291, 225)
        Me.PS.Name = "PS"
        Me.PS.Size = New System.Drawing.Size(183, 20)
        Me.PS.TabIndex = 49
        '
        'G
        '
        Me.G.Location = New System.Drawing.Point(291, 123)
        Me.G.Name = "G"
        Me.G.Size = New System.Drawing.Size(183, 20)
        Me.G.TabIndex = 50
        '
        'TETTA
        '
        Me.TETTA.BackColor = System.Drawing.Color.Yellow
        Me.TETTA.Location = New System.Drawing.Point(291, 165)
        Me.TETTA.Name = "TETTA"
        Me.TETTA.Size = New System.Drawing.Size(183, 20)
        Me.TETTA.TabIndex = 51
        '
        'V
        '
        Me.V.Location = New System.Drawing.Point(291, 83)
        Me.V.Name = "V"
        Me.V.Size = New System.Drawing.Size(183, 20)
        Me.V.TabIndex = 52
        '
        'K
        '
        Me.K.BackColor = System.Drawing.Color.Yellow
        Me.K.Location = New System.Drawing.Point(291, 199)
        Me.K.Name = "K"
        Me.K.Size = New System.Drawing.Size(183, 20)
        Me.K.TabIndex = 53
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(67, 199)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "K Coefficient adimensionnel"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(67, 228)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(162, 13)
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "Perte de charge  singulière  en m"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(67, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "TETTA"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(67, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 13)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "L'accéleration : g en m/s²"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(67, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 13)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Vitesse en m/s"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(67, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "r en m"
        '
        'R
        '
        Me.R.Location = New System.Drawing.Point(291, 12)
        Me.R.Name = "R"
        Me.R.Size = New System.Drawing.Size(183, 20)
        Me.R.TabIndex = 51
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(67, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "D en m"
        '
        'D
        '
        Me.D.Location = New System.Drawing.Point(291, 50)
        Me.D.Name = "D"
        Me.D.Size = New System.Drawing.Size(183, 20)
        Me.D.TabIndex = 51
        '
        'CHANGEMENT_DE_DIRECTION
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(536, 297)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PS)
        Me.Controls.Add(Me.G)
        Me.Controls.Add(Me.D)
        Me.Controls.Add(Me.R)
        Me.Controls.Add(Me.TETTA)
        Me.Controls.Add(Me.V)
        Me.Controls.Add(Me.K)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "CHANGEMENT_DE_DIRECTION"
        Me.Text = "CHANGEMENT_DE_DIRECTION"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As Button
    Friend WithEvents PS As TextBox
    Friend WithEvents G As TextBox
    Friend WithEvents TETTA As TextBox
    Friend WithEvents V As TextBox
    Friend WithEvents K As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents R As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents D As TextBox
End Class
