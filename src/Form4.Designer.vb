<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NOM = New System.Windows.Forms.TextBox()
        Me.PRENOM = New System.Windows.Forms.TextBox()
        Me.EMAIL = New System.Windows.Forms.TextBox()
        Me.TELEPHONE = New System.Windows.Forms.TextBox()
        Me.PROFESSION = New System.Windows.Forms.TextBox()
        Me.PAYS = New System.Windows.Forms.TextBox()
        Me.VILLE = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.MESSAGE = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SOCIETE = New System.Windows.Forms.TextBox()
        Me.POSTE = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.OBJET = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(29, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "&Nom"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "&Prénom"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(29, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "&Email"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(29, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "&Téléphone"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(29, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "&Profession"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(31, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "&Pays"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(32, 176)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "&Ville"
        '
        'NOM
        '
        Me.NOM.Location = New System.Drawing.Point(103, 13)
        Me.NOM.Name = "NOM"
        Me.NOM.Size = New System.Drawing.Size(305, 20)
        Me.NOM.TabIndex = 1
        '
        'PRENOM
        '
        Me.PRENOM.Location = New System.Drawing.Point(103, 38)
        Me.PRENOM.Name = "PRENOM"
        Me.PRENOM.Size = New System.Drawing.Size(305, 20)
        Me.PRENOM.TabIndex = 1
        '
        'EMAIL
        '
        Me.EMAIL.Location = New System.Drawing.Point(103, 64)
        Me.EMAIL.Name = "EMAIL"
        Me.EMAIL.Size = New System.Drawing.Size(305, 20)
        Me.EMAIL.TabIndex = 1
        '
        'TELEPHONE
        '
        Me.TELEPHONE.Location = New System.Drawing.Point(103, 90)
        Me.TELEPHONE.Name = "TELEPHONE"
        Me.TELEPHONE.Size = New System.Drawing.Size(305, 20)
        Me.TELEPHONE.TabIndex = 1
        '
        'PROFESSION
        '
        Me.PROFESSION.Location = New System.Drawing.Point(103, 116)
        Me.PROFESSION.Name = "PROFESSION"
        Me.PROFESSION.Size = New System.Drawing.Size(305, 20)
        Me.PROFESSION.TabIndex = 1
        '
        'PAYS
        '
        Me.PAYS.Location = New System.Drawing.Point(103, 143)
        Me.PAYS.Name = "PAYS"
        Me.PAYS.Size = New System.Drawing.Size(305, 20)
        Me.PAYS.TabIndex = 1
        '
        'VILLE
        '
        Me.VILLE.Location = New System.Drawing.Point(103, 169)
        Me.VILLE.Name = "VILLE"
        Me.VILLE.Size = New System.Drawing.Size(305, 20)
        Me.VILLE.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(106, 463)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(244, 22)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Envoyer La demande"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(212, 488)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(27, 17)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Ou"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(49, 505)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(335, 18)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Vous pouvez nous envoyez un message contient "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(131, 574)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(173, 18)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "contact@support.example"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(34, 266)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "&Message"
        '
        'MESSAGE
        '
        Me.MESSAGE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MESSAGE.Location = New System.Drawing.Point(106, 266)
        Me.MESSAGE.Multiline = True
        Me.MESSAGE.Name = "MESSAGE"
        Me.MESSAGE.Size = New System.Drawing.Size(306, 97)
        Me.MESSAGE.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(48, 540)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(340, 18)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "les informations ci dessus à l'adresse Mail suivant:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(31, 208)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "&Société"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(34, 238)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "&Poste"
        '
        'SOCIETE
        '
        Me.SOCIETE.Location = New System.Drawing.Point(106, 205)
        Me.SOCIETE.Name = "SOCIETE"
        Me.SOCIETE.Size = New System.Drawing.Size(305, 20)
        Me.SOCIETE.TabIndex = 1
        '
        'POSTE
        '
        Me.POSTE.Location = New System.Drawing.Point(106, 231)
        Me.POSTE.Name = "POSTE"
        Me.POSTE.Size = New System.Drawing.Size(305, 20)
        Me.POSTE.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(166, 395)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(138, 25)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Envoyer un message"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(40, 372)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "&Objet"
        '
        'OBJET
        '
        Me.OBJET.Location = New System.Drawing.Point(106, 369)
        Me.OBJET.Name = "OBJET"
        Me.OBJET.Size = New System.Drawing.Size(302, 20)
        Me.OBJET.TabIndex = 4
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(166, 434)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(138, 23)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Envoyer une demande "
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(421, 610)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.OBJET)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MESSAGE)
        Me.Controls.Add(Me.POSTE)
        Me.Controls.Add(Me.VILLE)
        Me.Controls.Add(Me.SOCIETE)
        Me.Controls.Add(Me.PAYS)
        Me.Controls.Add(Me.PROFESSION)
        Me.Controls.Add(Me.TELEPHONE)
        Me.Controls.Add(Me.EMAIL)
        Me.Controls.Add(Me.PRENOM)
        Me.Controls.Add(Me.NOM)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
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
        Me.Name = "Form4"
        Me.Text = "Demande de connexion"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents NOM As TextBox
    Friend WithEvents PRENOM As TextBox
    Friend WithEvents EMAIL As TextBox
    Friend WithEvents TELEPHONE As TextBox
    Friend WithEvents PROFESSION As TextBox
    Friend WithEvents PAYS As TextBox
    Friend WithEvents VILLE As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents MESSAGE As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents SOCIETE As TextBox
    Friend WithEvents POSTE As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents OBJET As TextBox
    Friend WithEvents Button3 As Button
End Class
