<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CONTRACTION_BRUSQUE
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CONTRACTION_BRUSQUE))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PS = New System.Windows.Forms.TextBox()
        Me.G = New System.Windows.Forms.TextBox()
        Me.V = New System.Windows.Forms.TextBox()
        Me.K = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AA = New System.Windows.Forms.ComboBox()
        Me.CC = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(248, 259)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 56
        Me.Button1.Text = "Calculer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PS
        '
        Me.PS.BackColor = System.Drawing.Color.Yellow
        Me.PS.Location = New System.Drawing.Point(325, 214)
        Me.PS.Name = "PS"
        Me.PS.Size = New System.Drawing.Size(183, 20)
        Me.PS.TabIndex = 50
        '
        'G
        '
        Me.G.Location = New System.Drawing.Point(325, 143)
        Me.G.Name = "G"
        Me.G.Size = New System.Drawing.Size(183, 20)
        Me.G.TabIndex = 51
        '
        'V
        '
        Me.V.Location = New System.Drawing.Point(325, 105)
        Me.V.Name = "V"
        Me.V.Size = New System.Drawing.Size(183, 20)
        Me.V.TabIndex = 52
        '
        'K
        '
        Me.K.BackColor = System.Drawing.Color.Yellow
        Me.K.Location = New System.Drawing.Point(325, 178)
        Me.K.Name = "K"
        Me.K.Size = New System.Drawing.Size(183, 20)
        Me.K.TabIndex = 53
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(101, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "A1/A2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(101, 185)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "K Coefficient adimensionnel"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(101, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 13)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Cc"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(101, 217)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(162, 13)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "Perte de charge  singulière  en m"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(101, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 13)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "L'accéleration : g en m/s²"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(101, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 13)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Vitesse en m/s"
        '
        'AA
        '
        Me.AA.FormattingEnabled = True
        Me.AA.Items.AddRange(New Object() {"0.1", "0.3", "0.5", "0.6", "0.7", "0.8", "0.9"})
        Me.AA.Location = New System.Drawing.Point(325, 20)
        Me.AA.Name = "AA"
        Me.AA.Size = New System.Drawing.Size(183, 21)
        Me.AA.TabIndex = 57
        '
        'CC
        '
        Me.CC.FormattingEnabled = True
        Me.CC.Items.AddRange(New Object() {"0.624", "0.643", "0.681", "0.712", "0.755", "0.813", "0.892"})
        Me.CC.Location = New System.Drawing.Point(325, 60)
        Me.CC.Name = "CC"
        Me.CC.Size = New System.Drawing.Size(183, 21)
        Me.CC.TabIndex = 57
        '
        'CONTRACTION_BRUSQUE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(583, 317)
        Me.Controls.Add(Me.CC)
        Me.Controls.Add(Me.AA)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PS)
        Me.Controls.Add(Me.G)
        Me.Controls.Add(Me.V)
        Me.Controls.Add(Me.K)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "CONTRACTION_BRUSQUE"
        Me.Text = "CONTRACTION_BRUSQUE"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As Button
    Friend WithEvents PS As TextBox
    Friend WithEvents G As TextBox
    Friend WithEvents V As TextBox
    Friend WithEvents K As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents AA As ComboBox
    Friend WithEvents CC As ComboBox
End Class
