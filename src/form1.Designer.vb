<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form1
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
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form1))
        Me.Nbsub = New System.Windows.Forms.Label()
        Me.Longligne = New System.Windows.Forms.Label()
        Me.LONGUEUR_LIGNE = New System.Windows.Forms.TextBox()
        Me.Mètresligne = New System.Windows.Forms.Label()
        Me.Label_Entraxes = New System.Windows.Forms.Label()
        Me.BOX_ENTRAXE = New System.Windows.Forms.Label()
        Me.NbSUBS = New System.Windows.Forms.ComboBox()
        Me.CALCUL = New System.Windows.Forms.Button()
        Me.ANGLE = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SUB_POSITION = New System.Windows.Forms.TextBox()
        Me.Label_delai = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DELAI = New System.Windows.Forms.Label()
        Me.DELAI_m = New System.Windows.Forms.Label()
        Me.ERREUR = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RENSEIGNER_LES_CASES = New System.Windows.Forms.Label()
        Me.TEMPERATURE = New System.Windows.Forms.ComboBox()
        Me.NB_SUBS_TROP_PETIT = New System.Windows.Forms.Label()
        Me.ANGLE_TROP_GRAND = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HighContrastToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Sub_N = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.POSITION = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ms = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Nbsub
        '
        Me.Nbsub.AutoSize = True
        Me.Nbsub.BackColor = System.Drawing.Color.Transparent
        Me.Nbsub.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nbsub.Location = New System.Drawing.Point(365, 49)
        Me.Nbsub.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Nbsub.Name = "Nbsub"
        Me.Nbsub.Size = New System.Drawing.Size(130, 16)
        Me.Nbsub.TabIndex = 3
        Me.Nbsub.Text = "Nombre de SUBS"
        '
        'Longligne
        '
        Me.Longligne.AutoSize = True
        Me.Longligne.BackColor = System.Drawing.Color.Transparent
        Me.Longligne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Longligne.Location = New System.Drawing.Point(179, 47)
        Me.Longligne.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Longligne.Name = "Longligne"
        Me.Longligne.Size = New System.Drawing.Size(149, 16)
        Me.Longligne.TabIndex = 4
        Me.Longligne.Text = "Longueur de la ligne"
        '
        'LONGUEUR_LIGNE
        '
        Me.LONGUEUR_LIGNE.BackColor = System.Drawing.SystemColors.Menu
        Me.LONGUEUR_LIGNE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LONGUEUR_LIGNE.Location = New System.Drawing.Point(211, 69)
        Me.LONGUEUR_LIGNE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LONGUEUR_LIGNE.Name = "LONGUEUR_LIGNE"
        Me.LONGUEUR_LIGNE.Size = New System.Drawing.Size(80, 26)
        Me.LONGUEUR_LIGNE.TabIndex = 5
        Me.LONGUEUR_LIGNE.Text = "10"
        Me.LONGUEUR_LIGNE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Mètresligne
        '
        Me.Mètresligne.AutoSize = True
        Me.Mètresligne.BackColor = System.Drawing.Color.Transparent
        Me.Mètresligne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mètresligne.Location = New System.Drawing.Point(223, 100)
        Me.Mètresligne.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mètresligne.Name = "Mètresligne"
        Me.Mètresligne.Size = New System.Drawing.Size(55, 16)
        Me.Mètresligne.TabIndex = 6
        Me.Mètresligne.Text = "Mètres"
        '
        'Label_Entraxes
        '
        Me.Label_Entraxes.AutoSize = True
        Me.Label_Entraxes.BackColor = System.Drawing.Color.Transparent
        Me.Label_Entraxes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Entraxes.Location = New System.Drawing.Point(447, 269)
        Me.Label_Entraxes.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Entraxes.Name = "Label_Entraxes"
        Me.Label_Entraxes.Size = New System.Drawing.Size(68, 16)
        Me.Label_Entraxes.TabIndex = 12
        Me.Label_Entraxes.Text = "Entraxes"
        '
        'BOX_ENTRAXE
        '
        Me.BOX_ENTRAXE.BackColor = System.Drawing.Color.Transparent
        Me.BOX_ENTRAXE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BOX_ENTRAXE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BOX_ENTRAXE.Location = New System.Drawing.Point(519, 259)
        Me.BOX_ENTRAXE.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BOX_ENTRAXE.Name = "BOX_ENTRAXE"
        Me.BOX_ENTRAXE.Size = New System.Drawing.Size(118, 35)
        Me.BOX_ENTRAXE.TabIndex = 21
        Me.BOX_ENTRAXE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NbSUBS
        '
        Me.NbSUBS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NbSUBS.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NbSUBS.FormattingEnabled = True
        Me.NbSUBS.Location = New System.Drawing.Point(396, 69)
        Me.NbSUBS.Margin = New System.Windows.Forms.Padding(4)
        Me.NbSUBS.Name = "NbSUBS"
        Me.NbSUBS.Size = New System.Drawing.Size(60, 27)
        Me.NbSUBS.TabIndex = 23
        '
        'CALCUL
        '
        Me.CALCUL.BackColor = System.Drawing.Color.Transparent
        Me.CALCUL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CALCUL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CALCUL.Location = New System.Drawing.Point(400, 368)
        Me.CALCUL.Margin = New System.Windows.Forms.Padding(4)
        Me.CALCUL.Name = "CALCUL"
        Me.CALCUL.Size = New System.Drawing.Size(237, 23)
        Me.CALCUL.TabIndex = 25
        Me.CALCUL.Text = "Calcul autre positionnement"
        Me.CALCUL.UseVisualStyleBackColor = False
        '
        'ANGLE
        '
        Me.ANGLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ANGLE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANGLE.FormattingEnabled = True
        Me.ANGLE.Location = New System.Drawing.Point(33, 69)
        Me.ANGLE.Margin = New System.Windows.Forms.Padding(4)
        Me.ANGLE.Name = "ANGLE"
        Me.ANGLE.Size = New System.Drawing.Size(60, 27)
        Me.ANGLE.TabIndex = 26
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(41, 49)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 16)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Angle"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(34, 100)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 16)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Degrés"
        '
        'SUB_POSITION
        '
        Me.SUB_POSITION.BackColor = System.Drawing.SystemColors.Menu
        Me.SUB_POSITION.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SUB_POSITION.Location = New System.Drawing.Point(519, 437)
        Me.SUB_POSITION.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SUB_POSITION.Name = "SUB_POSITION"
        Me.SUB_POSITION.Size = New System.Drawing.Size(118, 26)
        Me.SUB_POSITION.TabIndex = 33
        Me.SUB_POSITION.Text = "0"
        Me.SUB_POSITION.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_delai
        '
        Me.Label_delai.AutoSize = True
        Me.Label_delai.BackColor = System.Drawing.Color.Transparent
        Me.Label_delai.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_delai.Location = New System.Drawing.Point(559, 468)
        Me.Label_delai.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_delai.Name = "Label_delai"
        Me.Label_delai.Size = New System.Drawing.Size(41, 16)
        Me.Label_delai.TabIndex = 34
        Me.Label_delai.Text = "Délai"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(549, 416)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 16)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "Position"
        '
        'DELAI
        '
        Me.DELAI.BackColor = System.Drawing.Color.Transparent
        Me.DELAI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DELAI.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DELAI.Location = New System.Drawing.Point(529, 484)
        Me.DELAI.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DELAI.Name = "DELAI"
        Me.DELAI.Size = New System.Drawing.Size(108, 35)
        Me.DELAI.TabIndex = 41
        Me.DELAI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DELAI_m
        '
        Me.DELAI_m.BackColor = System.Drawing.Color.Transparent
        Me.DELAI_m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DELAI_m.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DELAI_m.Location = New System.Drawing.Point(529, 519)
        Me.DELAI_m.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DELAI_m.Name = "DELAI_m"
        Me.DELAI_m.Size = New System.Drawing.Size(108, 35)
        Me.DELAI_m.TabIndex = 42
        Me.DELAI_m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ERREUR
        '
        Me.ERREUR.AutoSize = True
        Me.ERREUR.ForeColor = System.Drawing.Color.Red
        Me.ERREUR.Location = New System.Drawing.Point(446, 395)
        Me.ERREUR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ERREUR.Name = "ERREUR"
        Me.ERREUR.Size = New System.Drawing.Size(203, 19)
        Me.ERREUR.TabIndex = 43
        Me.ERREUR.Text = "Erreur de positionnement"
        Me.ERREUR.Visible = False
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(519, 294)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 35)
        Me.Label7.TabIndex = 44
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(397, 304)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 16)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "Fréquence Maxi"
        '
        'RENSEIGNER_LES_CASES
        '
        Me.RENSEIGNER_LES_CASES.AutoSize = True
        Me.RENSEIGNER_LES_CASES.ForeColor = System.Drawing.Color.Red
        Me.RENSEIGNER_LES_CASES.Location = New System.Drawing.Point(234, 122)
        Me.RENSEIGNER_LES_CASES.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RENSEIGNER_LES_CASES.Name = "RENSEIGNER_LES_CASES"
        Me.RENSEIGNER_LES_CASES.Size = New System.Drawing.Size(261, 19)
        Me.RENSEIGNER_LES_CASES.TabIndex = 46
        Me.RENSEIGNER_LES_CASES.Text = "Renseigner toutes les cases SVP"
        Me.RENSEIGNER_LES_CASES.Visible = False
        '
        'TEMPERATURE
        '
        Me.TEMPERATURE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TEMPERATURE.FormattingEnabled = True
        Me.TEMPERATURE.Location = New System.Drawing.Point(562, 69)
        Me.TEMPERATURE.Name = "TEMPERATURE"
        Me.TEMPERATURE.Size = New System.Drawing.Size(75, 27)
        Me.TEMPERATURE.TabIndex = 50
        '
        'NB_SUBS_TROP_PETIT
        '
        Me.NB_SUBS_TROP_PETIT.AutoSize = True
        Me.NB_SUBS_TROP_PETIT.BackColor = System.Drawing.Color.Transparent
        Me.NB_SUBS_TROP_PETIT.ForeColor = System.Drawing.Color.Red
        Me.NB_SUBS_TROP_PETIT.Location = New System.Drawing.Point(352, 45)
        Me.NB_SUBS_TROP_PETIT.Name = "NB_SUBS_TROP_PETIT"
        Me.NB_SUBS_TROP_PETIT.Size = New System.Drawing.Size(162, 19)
        Me.NB_SUBS_TROP_PETIT.TabIndex = 51
        Me.NB_SUBS_TROP_PETIT.Text = "Pas assez de Subs !"
        Me.NB_SUBS_TROP_PETIT.Visible = False
        '
        'ANGLE_TROP_GRAND
        '
        Me.ANGLE_TROP_GRAND.AutoSize = True
        Me.ANGLE_TROP_GRAND.BackColor = System.Drawing.Color.Transparent
        Me.ANGLE_TROP_GRAND.ForeColor = System.Drawing.Color.Red
        Me.ANGLE_TROP_GRAND.Location = New System.Drawing.Point(12, 46)
        Me.ANGLE_TROP_GRAND.Name = "ANGLE_TROP_GRAND"
        Me.ANGLE_TROP_GRAND.Size = New System.Drawing.Size(145, 19)
        Me.ANGLE_TROP_GRAND.TabIndex = 52
        Me.ANGLE_TROP_GRAND.Text = "Angle trop grand !"
        Me.ANGLE_TROP_GRAND.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(540, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 16)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "Température"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.FichierToolStripMenuItem.Text = "Projet"
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HighContrastToolStripMenuItem})
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(56, 20)
        Me.OptionsToolStripMenuItem1.Text = "Options"
        '
        'HighContrastToolStripMenuItem
        '
        Me.HighContrastToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YESToolStripMenuItem, Me.NoToolStripMenuItem})
        Me.HighContrastToolStripMenuItem.Name = "HighContrastToolStripMenuItem"
        Me.HighContrastToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HighContrastToolStripMenuItem.Text = "High Contrast"
        '
        'YESToolStripMenuItem
        '
        Me.YESToolStripMenuItem.Name = "YESToolStripMenuItem"
        Me.YESToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.YESToolStripMenuItem.Text = "Yes"
        '
        'NoToolStripMenuItem
        '
        Me.NoToolStripMenuItem.Name = "NoToolStripMenuItem"
        Me.NoToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.NoToolStripMenuItem.Text = "No"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.OptionsToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(9, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(704, 24)
        Me.MenuStrip1.TabIndex = 24
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ListView1
        '
        Me.ListView1.Alignment = System.Windows.Forms.ListViewAlignment.Left
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.BackColor = System.Drawing.Color.White
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Sub_N, Me.POSITION, Me.ms})
        Me.ListView1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        ListViewItem1.StateImageIndex = 0
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.ListView1.Location = New System.Drawing.Point(29, 259)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(323, 295)
        Me.ListView1.TabIndex = 54
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Sub_N
        '
        Me.Sub_N.Text = "Sub N°"
        Me.Sub_N.Width = 68
        '
        'POSITION
        '
        Me.POSITION.Text = "Position en m"
        Me.POSITION.Width = 133
        '
        'ms
        '
        Me.ms.Text = "Délai en ms"
        Me.ms.Width = 128
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(33, 227)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(223, 23)
        Me.Button1.TabIndex = 55
        Me.Button1.Text = "Calcul entraxe constant"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.Location = New System.Drawing.Point(262, 227)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 23)
        Me.Button2.TabIndex = 56
        Me.Button2.Text = "Effacer"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(519, 329)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 35)
        Me.Label4.TabIndex = 57
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(397, 339)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 16)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "Fréquence Mini"
        '
        'form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(704, 566)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ANGLE_TROP_GRAND)
        Me.Controls.Add(Me.NB_SUBS_TROP_PETIT)
        Me.Controls.Add(Me.TEMPERATURE)
        Me.Controls.Add(Me.RENSEIGNER_LES_CASES)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ERREUR)
        Me.Controls.Add(Me.DELAI_m)
        Me.Controls.Add(Me.DELAI)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label_delai)
        Me.Controls.Add(Me.SUB_POSITION)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ANGLE)
        Me.Controls.Add(Me.CALCUL)
        Me.Controls.Add(Me.BOX_ENTRAXE)
        Me.Controls.Add(Me.NbSUBS)
        Me.Controls.Add(Me.Label_Entraxes)
        Me.Controls.Add(Me.Mètresligne)
        Me.Controls.Add(Me.LONGUEUR_LIGNE)
        Me.Controls.Add(Me.Longligne)
        Me.Controls.Add(Me.Nbsub)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "form1"
        Me.Text = "Sonalys Audio                               ARC SUB   DELAI calculator"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Nbsub As System.Windows.Forms.Label
    Friend WithEvents Longligne As System.Windows.Forms.Label
    Friend WithEvents LONGUEUR_LIGNE As System.Windows.Forms.TextBox
    Friend WithEvents Mètresligne As System.Windows.Forms.Label
    Friend WithEvents Label_Entraxes As System.Windows.Forms.Label
    Friend WithEvents BOX_ENTRAXE As System.Windows.Forms.Label
    Friend WithEvents NbSUBS As System.Windows.Forms.ComboBox
    Friend WithEvents CALCUL As System.Windows.Forms.Button
    Friend WithEvents ANGLE As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SUB_POSITION As System.Windows.Forms.TextBox
    Friend WithEvents Label_delai As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DELAI As System.Windows.Forms.Label
    Friend WithEvents DELAI_m As System.Windows.Forms.Label
    Friend WithEvents ERREUR As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RENSEIGNER_LES_CASES As System.Windows.Forms.Label
    Friend WithEvents TEMPERATURE As System.Windows.Forms.ComboBox
    Friend WithEvents NB_SUBS_TROP_PETIT As System.Windows.Forms.Label
    Friend WithEvents ANGLE_TROP_GRAND As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HighContrastToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Sub_N As System.Windows.Forms.ColumnHeader
    Friend WithEvents POSITION As System.Windows.Forms.ColumnHeader
    Friend WithEvents ms As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
