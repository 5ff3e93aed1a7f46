<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form écrase la méthode Dispose pour nettoyer la liste des composants.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel30 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel29 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel27 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel26 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel25 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel23 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel24 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel28 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel22 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel21 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel20 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImage = My.Resources.Resources.navaserv
        Me.GroupBox1.Controls.Add(Me.LinkLabel30)
        Me.GroupBox1.Controls.Add(Me.LinkLabel29)
        Me.GroupBox1.Controls.Add(Me.LinkLabel27)
        Me.GroupBox1.Controls.Add(Me.LinkLabel26)
        Me.GroupBox1.Controls.Add(Me.LinkLabel25)
        Me.GroupBox1.Controls.Add(Me.LinkLabel23)
        Me.GroupBox1.Controls.Add(Me.LinkLabel24)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(177, 220)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Modération :"
        '
        'LinkLabel30
        '
        Me.LinkLabel30.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel30.AutoSize = True
        Me.LinkLabel30.Image = My.Resources.Resources.navaserv
        Me.LinkLabel30.Location = New System.Drawing.Point(123, 193)
        Me.LinkLabel30.Name = "LinkLabel30"
        Me.LinkLabel30.Size = New System.Drawing.Size(44, 13)
        Me.LinkLabel30.TabIndex = 15
        Me.LinkLabel30.TabStop = True
        Me.LinkLabel30.Text = "membre" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LinkLabel29
        '
        Me.LinkLabel29.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel29.AutoSize = True
        Me.LinkLabel29.Image = My.Resources.Resources.navaserv
        Me.LinkLabel29.Location = New System.Drawing.Point(6, 193)
        Me.LinkLabel29.Name = "LinkLabel29"
        Me.LinkLabel29.Size = New System.Drawing.Size(125, 13)
        Me.LinkLabel29.TabIndex = 14
        Me.LinkLabel29.TabStop = True
        Me.LinkLabel29.Text = "Donner un lachnou à un "
        '
        'LinkLabel27
        '
        Me.LinkLabel27.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel27.AutoSize = True
        Me.LinkLabel27.Image = My.Resources.Resources.navaserv
        Me.LinkLabel27.Location = New System.Drawing.Point(6, 155)
        Me.LinkLabel27.Name = "LinkLabel27"
        Me.LinkLabel27.Size = New System.Drawing.Size(110, 13)
        Me.LinkLabel27.TabIndex = 13
        Me.LinkLabel27.TabStop = True
        Me.LinkLabel27.Text = "Lancer une Animation"
        '
        'LinkLabel26
        '
        Me.LinkLabel26.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel26.AutoSize = True
        Me.LinkLabel26.Image = My.Resources.Resources.navaserv
        Me.LinkLabel26.Location = New System.Drawing.Point(6, 116)
        Me.LinkLabel26.Name = "LinkLabel26"
        Me.LinkLabel26.Size = New System.Drawing.Size(97, 13)
        Me.LinkLabel26.TabIndex = 12
        Me.LinkLabel26.TabStop = True
        Me.LinkLabel26.Text = "Envoyer un !priv all"
        '
        'LinkLabel25
        '
        Me.LinkLabel25.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel25.AutoSize = True
        Me.LinkLabel25.Image = My.Resources.Resources.navaserv
        Me.LinkLabel25.Location = New System.Drawing.Point(6, 83)
        Me.LinkLabel25.Name = "LinkLabel25"
        Me.LinkLabel25.Size = New System.Drawing.Size(112, 13)
        Me.LinkLabel25.TabIndex = 11
        Me.LinkLabel25.TabStop = True
        Me.LinkLabel25.Text = "Antiflooder un membre"
        '
        'LinkLabel23
        '
        Me.LinkLabel23.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel23.AutoSize = True
        Me.LinkLabel23.Image = My.Resources.Resources.navaserv
        Me.LinkLabel23.Location = New System.Drawing.Point(6, 25)
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.Size = New System.Drawing.Size(92, 13)
        Me.LinkLabel23.TabIndex = 9
        Me.LinkLabel23.TabStop = True
        Me.LinkLabel23.Text = "Kicker un membre"
        '
        'LinkLabel24
        '
        Me.LinkLabel24.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel24.AutoSize = True
        Me.LinkLabel24.Image = My.Resources.Resources.navaserv
        Me.LinkLabel24.Location = New System.Drawing.Point(6, 54)
        Me.LinkLabel24.Name = "LinkLabel24"
        Me.LinkLabel24.Size = New System.Drawing.Size(92, 13)
        Me.LinkLabel24.TabIndex = 10
        Me.LinkLabel24.TabStop = True
        Me.LinkLabel24.Text = "Bannir un membre" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackgroundImage = My.Resources.Resources.navaserv
        Me.GroupBox2.Controls.Add(Me.LinkLabel28)
        Me.GroupBox2.Controls.Add(Me.LinkLabel22)
        Me.GroupBox2.Controls.Add(Me.LinkLabel21)
        Me.GroupBox2.Controls.Add(Me.LinkLabel20)
        Me.GroupBox2.Controls.Add(Me.LinkLabel19)
        Me.GroupBox2.Controls.Add(Me.LinkLabel18)
        Me.GroupBox2.Controls.Add(Me.LinkLabel17)
        Me.GroupBox2.Controls.Add(Me.LinkLabel16)
        Me.GroupBox2.Controls.Add(Me.LinkLabel15)
        Me.GroupBox2.Controls.Add(Me.LinkLabel14)
        Me.GroupBox2.Location = New System.Drawing.Point(195, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(323, 220)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Administration :"
        '
        'LinkLabel28
        '
        Me.LinkLabel28.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel28.AutoSize = True
        Me.LinkLabel28.Image = My.Resources.Resources.navaserv
        Me.LinkLabel28.Location = New System.Drawing.Point(288, 25)
        Me.LinkLabel28.Name = "LinkLabel28"
        Me.LinkLabel28.Size = New System.Drawing.Size(29, 13)
        Me.LinkLabel28.TabIndex = 9
        Me.LinkLabel28.TabStop = True
        Me.LinkLabel28.Text = "VPN"
        '
        'LinkLabel22
        '
        Me.LinkLabel22.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel22.AutoSize = True
        Me.LinkLabel22.Image = My.Resources.Resources.navaserv
        Me.LinkLabel22.Location = New System.Drawing.Point(170, 83)
        Me.LinkLabel22.Name = "LinkLabel22"
        Me.LinkLabel22.Size = New System.Drawing.Size(43, 13)
        Me.LinkLabel22.TabIndex = 8
        Me.LinkLabel22.TabStop = True
        Me.LinkLabel22.Text = "Caméra"
        '
        'LinkLabel21
        '
        Me.LinkLabel21.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel21.AutoSize = True
        Me.LinkLabel21.Image = My.Resources.Resources.navaserv
        Me.LinkLabel21.Location = New System.Drawing.Point(170, 54)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(63, 13)
        Me.LinkLabel21.TabIndex = 7
        Me.LinkLabel21.TabStop = True
        Me.LinkLabel21.Text = "Mode Freez"
        '
        'LinkLabel20
        '
        Me.LinkLabel20.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel20.AutoSize = True
        Me.LinkLabel20.Image = My.Resources.Resources.navaserv
        Me.LinkLabel20.Location = New System.Drawing.Point(146, 25)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(144, 13)
        Me.LinkLabel20.TabIndex = 6
        Me.LinkLabel20.TabStop = True
        Me.LinkLabel20.Text = "Voir les membres utilisant des" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LinkLabel19
        '
        Me.LinkLabel19.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel19.AutoSize = True
        Me.LinkLabel19.Image = My.Resources.Resources.navaserv
        Me.LinkLabel19.Location = New System.Drawing.Point(6, 193)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(82, 13)
        Me.LinkLabel19.TabIndex = 5
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "IP des membres"
        '
        'LinkLabel18
        '
        Me.LinkLabel18.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel18.AutoSize = True
        Me.LinkLabel18.Image = My.Resources.Resources.navaserv
        Me.LinkLabel18.Location = New System.Drawing.Point(6, 155)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(99, 13)
        Me.LinkLabel18.TabIndex = 4
        Me.LinkLabel18.TabStop = True
        Me.LinkLabel18.Text = "Modifier un membre"
        '
        'LinkLabel17
        '
        Me.LinkLabel17.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel17.AutoSize = True
        Me.LinkLabel17.Image = My.Resources.Resources.navaserv
        Me.LinkLabel17.Location = New System.Drawing.Point(6, 116)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(128, 13)
        Me.LinkLabel17.TabIndex = 3
        Me.LinkLabel17.TabStop = True
        Me.LinkLabel17.Text = "Débloquer toute les salles"
        '
        'LinkLabel16
        '
        Me.LinkLabel16.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel16.AutoSize = True
        Me.LinkLabel16.Image = My.Resources.Resources.navaserv
        Me.LinkLabel16.Location = New System.Drawing.Point(6, 83)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(149, 13)
        Me.LinkLabel16.TabIndex = 2
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "Déconnecter tous les visiteurs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LinkLabel15
        '
        Me.LinkLabel15.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.Image = My.Resources.Resources.navaserv
        Me.LinkLabel15.Location = New System.Drawing.Point(6, 54)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(81, 13)
        Me.LinkLabel15.TabIndex = 1
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "Controler un Tiz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LinkLabel14
        '
        Me.LinkLabel14.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel14.AutoSize = True
        Me.LinkLabel14.Image = My.Resources.Resources.navaserv
        Me.LinkLabel14.Location = New System.Drawing.Point(6, 25)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(89, 13)
        Me.LinkLabel14.TabIndex = 0
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "Qui est invisible ?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackgroundImage = My.Resources.Resources.navaserv
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.LinkLabel12)
        Me.GroupBox3.Controls.Add(Me.LinkLabel11)
        Me.GroupBox3.Controls.Add(Me.LinkLabel10)
        Me.GroupBox3.Controls.Add(Me.LinkLabel9)
        Me.GroupBox3.Controls.Add(Me.LinkLabel8)
        Me.GroupBox3.Controls.Add(Me.LinkLabel7)
        Me.GroupBox3.Controls.Add(Me.LinkLabel6)
        Me.GroupBox3.Controls.Add(Me.LinkLabel5)
        Me.GroupBox3.Controls.Add(Me.LinkLabel4)
        Me.GroupBox3.Controls.Add(Me.LinkLabel3)
        Me.GroupBox3.Controls.Add(Me.LinkLabel2)
        Me.GroupBox3.Controls.Add(Me.LinkLabel1)
        Me.GroupBox3.Controls.Add(Me.LinkLabel13)
        Me.GroupBox3.Location = New System.Drawing.Point(524, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(323, 222)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Gestion :"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(283, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(35, 22)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Infos"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LinkLabel12
        '
        Me.LinkLabel12.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.Image = My.Resources.Resources.navaserv
        Me.LinkLabel12.LinkColor = System.Drawing.Color.Khaki
        Me.LinkLabel12.Location = New System.Drawing.Point(127, 193)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(101, 13)
        Me.LinkLabel12.TabIndex = 11
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "Connexion Aléatoire" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LinkLabel11
        '
        Me.LinkLabel11.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.Image = My.Resources.Resources.navaserv
        Me.LinkLabel11.LinkColor = System.Drawing.Color.Yellow
        Me.LinkLabel11.Location = New System.Drawing.Point(127, 155)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(118, 13)
        Me.LinkLabel11.TabIndex = 10
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "Ouvrir/Fermer Mariages"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.BackColor = System.Drawing.Color.CornflowerBlue
        Me.LinkLabel10.Image = My.Resources.Resources.navaserv
        Me.LinkLabel10.LinkColor = System.Drawing.Color.Maroon
        Me.LinkLabel10.Location = New System.Drawing.Point(122, 116)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(85, 13)
        Me.LinkLabel10.TabIndex = 9
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "Allumer/Eteindre" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LinkLabel9
        '
        Me.LinkLabel9.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.Image = My.Resources.Resources.navaserv
        Me.LinkLabel9.LinkColor = System.Drawing.Color.DeepPink
        Me.LinkLabel9.Location = New System.Drawing.Point(127, 83)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(138, 13)
        Me.LinkLabel9.TabIndex = 8
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Connecter un FAKE (Tchat)"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Image = My.Resources.Resources.navaserv
        Me.LinkLabel8.LinkColor = System.Drawing.SystemColors.InactiveCaption
        Me.LinkLabel8.Location = New System.Drawing.Point(127, 54)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(92, 13)
        Me.LinkLabel8.TabIndex = 7
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Désactiver !MaZo"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Image = My.Resources.Resources.navaserv
        Me.LinkLabel7.LinkColor = System.Drawing.Color.SpringGreen
        Me.LinkLabel7.Location = New System.Drawing.Point(127, 25)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(93, 13)
        Me.LinkLabel7.TabIndex = 6
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Consulter les Logs"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Image = My.Resources.Resources.navaserv
        Me.LinkLabel6.LinkColor = System.Drawing.Color.White
        Me.LinkLabel6.Location = New System.Drawing.Point(6, 193)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(99, 13)
        Me.LinkLabel6.TabIndex = 5
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Mode Maintenance"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Image = My.Resources.Resources.navaserv
        Me.LinkLabel5.LinkColor = System.Drawing.Color.DarkMagenta
        Me.LinkLabel5.Location = New System.Drawing.Point(6, 155)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(108, 13)
        Me.LinkLabel5.TabIndex = 4
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Chasser tous les Bots" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LinkLabel4
        '
        Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Image = My.Resources.Resources.navaserv
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Lime
        Me.LinkLabel4.Location = New System.Drawing.Point(6, 116)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(69, 13)
        Me.LinkLabel4.TabIndex = 3
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Mode rescue" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LinkLabel3
        '
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Image = My.Resources.Resources.navaserv
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel3.Location = New System.Drawing.Point(6, 83)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(28, 13)
        Me.LinkLabel3.TabIndex = 2
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Ping" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Image = My.Resources.Resources.navaserv
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Orange
        Me.LinkLabel2.Location = New System.Drawing.Point(6, 54)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(106, 26)
        Me.LinkLabel2.TabIndex = 1
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Redémarrer le T'chat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Image = My.Resources.Resources.navaserv
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel1.Location = New System.Drawing.Point(6, 25)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(97, 13)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Eteindre le Serveur"
        '
        'LinkLabel13
        '
        Me.LinkLabel13.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.Image = My.Resources.Resources.navaserv
        Me.LinkLabel13.LinkColor = System.Drawing.Color.Maroon
        Me.LinkLabel13.Location = New System.Drawing.Point(204, 116)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(115, 13)
        Me.LinkLabel13.TabIndex = 12
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = " le feu de Kopakabana" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = My.Resources.Resources.navaserv
        Me.ClientSize = New System.Drawing.Size(857, 246)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.Text = "Serveur ~ Gestion"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel30 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel29 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel27 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel26 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel25 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel23 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel24 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel28 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel22 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel21 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel20 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel18 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
End Class
