<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vanne_dénoyée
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
    Friend WithEvents Button1 As Button
    Friend WithEvents Q As TextBox
    Friend WithEvents Y2 As TextBox
    Friend WithEvents Y1 As TextBox
    Friend WithEvents CD As TextBox
    Friend WithEvents CC As TextBox
    Friend WithEvents G As TextBox
    Friend WithEvents B As TextBox
    Friend WithEvents A As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Vanne_dénoyée))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Q = New System.Windows.Forms.TextBox()
        Me.Y2 = New System.Windows.Forms.TextBox()
        Me.Y1 = New System.Windows.Forms.TextBox()
        Me.CD = New System.Windows.Forms.TextBox()
        Me.CC = New System.Windows.Forms.TextBox()
        Me.G = New System.Windows.Forms.TextBox()
        Me.B = New System.Windows.Forms.TextBox()
        Me.A = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(198, 282)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "Calculer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Q
        '
        Me.Q.BackColor = System.Drawing.Color.Yellow
        Me.Q.Location = New System.Drawing.Point(294, 247)
        Me.Q.Name = "Q"
        Me.Q.Size = New System.Drawing.Size(143, 20)
        Me.Q.TabIndex = 17
        '
        'Y2
        '
        Me.Y2.Location = New System.Drawing.Point(294, 148)
        Me.Y2.Name = "Y2"
        Me.Y2.Size = New System.Drawing.Size(143, 20)
        Me.Y2.TabIndex = 16
        '
        'Y1
        '
        Me.Y1.Location = New System.Drawing.Point(294, 118)
        Me.Y1.Name = "Y1"
        Me.Y1.Size = New System.Drawing.Size(143, 20)
        Me.Y1.TabIndex = 15
        '
        'CD
        '
        Me.CD.BackColor = System.Drawing.Color.Yellow
        Me.CD.Location = New System.Drawing.Point(294, 214)
        Me.CD.Name = "CD"
        Me.CD.Size = New System.Drawing.Size(143, 20)
        Me.CD.TabIndex = 14
        '
        'CC
        '
        Me.CC.BackColor = System.Drawing.Color.Yellow
        Me.CC.Location = New System.Drawing.Point(294, 188)
        Me.CC.Name = "CC"
        Me.CC.Size = New System.Drawing.Size(143, 20)
        Me.CC.TabIndex = 13
        '
        'G
        '
        Me.G.Location = New System.Drawing.Point(294, 89)
        Me.G.Name = "G"
        Me.G.Size = New System.Drawing.Size(143, 20)
        Me.G.TabIndex = 12
        '
        'B
        '
        Me.B.Location = New System.Drawing.Point(294, 59)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(143, 20)
        Me.B.TabIndex = 18
        '
        'A
        '
        Me.A.Location = New System.Drawing.Point(294, 30)
        Me.A.Name = "A"
        Me.A.Size = New System.Drawing.Size(143, 20)
        Me.A.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(60, 254)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Q débit en m3/s"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(60, 155)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "y2 en m"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(60, 125)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "y1 en m"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(60, 219)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Cd"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(60, 188)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Cc"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(60, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "g en m/s²"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(60, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "b en m"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(60, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "a en m"
        '
        'Vanne_dénoyée
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(502, 333)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Q)
        Me.Controls.Add(Me.Y2)
        Me.Controls.Add(Me.Y1)
        Me.Controls.Add(Me.CD)
        Me.Controls.Add(Me.CC)
        Me.Controls.Add(Me.G)
        Me.Controls.Add(Me.B)
        Me.Controls.Add(Me.A)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Vanne_dénoyée"
        Me.Text = "Vanne_dénoyée"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
