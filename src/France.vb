Imports System.Diagnostics.Process
Imports System.ComponentModel




Partial Class France
    Inherits System.Windows.Forms.Form

#Region " InitializeComponent() "

    ''' <summary>
    ''' Builds the map form; InitializeComponent creates the map panel with its 54 hidden
    ''' checkboxes, hidden flag and picture boxes, and the score labels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        ' The base Form must be constructed before InitializeComponent adds controls to it.
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Forms
    'Elle peut être modifiée à l'aide du Concepteur Windows Forms.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(France))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NOM = New System.Windows.Forms.Label
        Me.Rubrique = New System.Windows.Forms.Label
        Me.Test = New System.Windows.Forms.Label
        Me.sur = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Erreurs = New System.Windows.Forms.Label
        Me.Erreur = New System.Windows.Forms.Label
        Me.Demande = New System.Windows.Forms.Label
        Me.Objectif = New System.Windows.Forms.Label
        Me.Theme = New System.Windows.Forms.Label
        Me.NomTheme = New System.Windows.Forms.Label
        Me.Note = New System.Windows.Forms.Label
        Me.Notation = New System.Windows.Forms.Label
        Me.DEPART = New System.Windows.Forms.Button
        Me.Check1 = New System.Windows.Forms.CheckBox
        Me.Check2 = New System.Windows.Forms.CheckBox
        Me.Check3 = New System.Windows.Forms.CheckBox
        Me.Check4 = New System.Windows.Forms.CheckBox
        Me.Check5 = New System.Windows.Forms.CheckBox
        Me.Check6 = New System.Windows.Forms.CheckBox
        Me.Check7 = New System.Windows.Forms.CheckBox
        Me.DrapeauAllemand = New System.Windows.Forms.PictureBox
        Me.DrapeauAnglais = New System.Windows.Forms.PictureBox
        Me.DrapeauBelge = New System.Windows.Forms.PictureBox
        Me.DrapeauLuxembourg = New System.Windows.Forms.PictureBox
        Me.DrapeauSuisse = New System.Windows.Forms.PictureBox
        Me.DrapeauItalien = New System.Windows.Forms.PictureBox
        Me.DrapeauESpagnol = New System.Windows.Forms.PictureBox
        Me.Check8 = New System.Windows.Forms.CheckBox
        Me.Check9 = New System.Windows.Forms.CheckBox
        Me.Check10 = New System.Windows.Forms.CheckBox
        Me.Check11 = New System.Windows.Forms.CheckBox
        Me.Voilier = New System.Windows.Forms.PictureBox
        Me.Dauphin = New System.Windows.Forms.PictureBox
        Me.Coquille = New System.Windows.Forms.PictureBox
        Me.Phoque = New System.Windows.Forms.PictureBox
        Me.Check12 = New System.Windows.Forms.CheckBox
        Me.Check13 = New System.Windows.Forms.CheckBox
        Me.Check14 = New System.Windows.Forms.CheckBox
        Me.Check15 = New System.Windows.Forms.CheckBox
        Me.Check16 = New System.Windows.Forms.CheckBox
        Me.Check17 = New System.Windows.Forms.CheckBox
        Me.Check18 = New System.Windows.Forms.CheckBox
        Me.Check19 = New System.Windows.Forms.CheckBox
        Me.Check21 = New System.Windows.Forms.CheckBox
        Me.Check22 = New System.Windows.Forms.CheckBox
        Me.Check20 = New System.Windows.Forms.CheckBox
        Me.Check23 = New System.Windows.Forms.CheckBox
        Me.Check24 = New System.Windows.Forms.CheckBox
        Me.Check25 = New System.Windows.Forms.CheckBox
        Me.Check26 = New System.Windows.Forms.CheckBox
        Me.Check27 = New System.Windows.Forms.CheckBox
        Me.Check28 = New System.Windows.Forms.CheckBox
        Me.Check29 = New System.Windows.Forms.CheckBox
        Me.Check30 = New System.Windows.Forms.CheckBox
        Me.Check31 = New System.Windows.Forms.CheckBox
        Me.Check32 = New System.Windows.Forms.CheckBox
        Me.Check33 = New System.Windows.Forms.CheckBox
        Me.Check34 = New System.Windows.Forms.CheckBox
        Me.Check35 = New System.Windows.Forms.CheckBox
        Me.Check36 = New System.Windows.Forms.CheckBox
        Me.Check37 = New System.Windows.Forms.CheckBox
        Me.Check38 = New System.Windows.Forms.CheckBox
        Me.Check39 = New System.Windows.Forms.CheckBox
        Me.Check40 = New System.Windows.Forms.CheckBox
        Me.Check41 = New System.Windows.Forms.CheckBox
        Me.Check42 = New System.Windows.Forms.CheckBox
        Me.Check43 = New System.Windows.Forms.CheckBox
        Me.Check44 = New System.Windows.Forms.CheckBox
        Me.Check45 = New System.Windows.Forms.CheckBox
        Me.Check46 = New System.Windows.Forms.CheckBox
        Me.Check47 = New System.Windows.Forms.CheckBox
        Me.Check48 = New System.Windows.Forms.CheckBox
        Me.Check49 = New System.Windows.Forms.CheckBox
        Me.Check50 = New System.Windows.Forms.CheckBox
        Me.Check51 = New System.Windows.Forms.CheckBox
        Me.Check52 = New System.Windows.Forms.CheckBox
        Me.Check53 = New System.Windows.Forms.CheckBox
        Me.Check54 = New System.Windows.Forms.CheckBox
        Me.PB = New System.Windows.Forms.ProgressBar
        Me.Carte = New System.Windows.Forms.Panel
        CType(Me.DrapeauAllemand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrapeauAnglais, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrapeauBelge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrapeauLuxembourg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrapeauSuisse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrapeauItalien, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrapeauESpagnol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Voilier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dauphin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Coquille, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Phoque, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Carte.SuspendLayout()
        Me.SuspendLayout()
        '
        'NOM
        '
        Me.NOM.BackColor = System.Drawing.Color.Lime
        Me.NOM.Cursor = System.Windows.Forms.Cursors.Default
        Me.NOM.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NOM.ForeColor = System.Drawing.Color.Black
        Me.NOM.Location = New System.Drawing.Point(0, 14)
        Me.NOM.Name = "NOM"
        Me.NOM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NOM.Size = New System.Drawing.Size(160, 24)
        Me.NOM.TabIndex = 1
        Me.NOM.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Rubrique
        '
        Me.Rubrique.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Rubrique.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rubrique.Cursor = System.Windows.Forms.Cursors.Default
        Me.Rubrique.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rubrique.ForeColor = System.Drawing.Color.Black
        Me.Rubrique.Location = New System.Drawing.Point(10, 338)
        Me.Rubrique.Name = "Rubrique"
        Me.Rubrique.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Rubrique.Size = New System.Drawing.Size(138, 188)
        Me.Rubrique.TabIndex = 3
        '
        'Test
        '
        Me.Test.BackColor = System.Drawing.Color.Lime
        Me.Test.Cursor = System.Windows.Forms.Cursors.Default
        Me.Test.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Test.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Test.Location = New System.Drawing.Point(0, 0)
        Me.Test.Name = "Test"
        Me.Test.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Test.Size = New System.Drawing.Size(160, 14)
        Me.Test.TabIndex = 4
        Me.Test.Text = "Evaluation effectuée par"
        Me.Test.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'sur
        '
        Me.sur.BackColor = System.Drawing.Color.Yellow
        Me.sur.Cursor = System.Windows.Forms.Cursors.Default
        Me.sur.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sur.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sur.Location = New System.Drawing.Point(649, 47)
        Me.sur.Name = "sur"
        Me.sur.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sur.Size = New System.Drawing.Size(67, 24)
        Me.sur.TabIndex = 13
        Me.sur.Text = "sur 54 "
        Me.sur.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(776, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(9, 1)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Label1"
        '
        'Erreurs
        '
        Me.Erreurs.BackColor = System.Drawing.Color.Yellow
        Me.Erreurs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Erreurs.Cursor = System.Windows.Forms.Cursors.Default
        Me.Erreurs.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Erreurs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Erreurs.Location = New System.Drawing.Point(579, 69)
        Me.Erreurs.Name = "Erreurs"
        Me.Erreurs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Erreurs.Size = New System.Drawing.Size(137, 33)
        Me.Erreurs.TabIndex = 22
        Me.Erreurs.Text = "Aucune erreur"
        Me.Erreurs.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Erreur
        '
        Me.Erreur.BackColor = System.Drawing.Color.Red
        Me.Erreur.Cursor = System.Windows.Forms.Cursors.Default
        Me.Erreur.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Erreur.ForeColor = System.Drawing.Color.Yellow
        Me.Erreur.Location = New System.Drawing.Point(579, 105)
        Me.Erreur.Name = "Erreur"
        Me.Erreur.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Erreur.Size = New System.Drawing.Size(137, 24)
        Me.Erreur.TabIndex = 79
        Me.Erreur.Text = "ERREUR !"
        Me.Erreur.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Erreur.Visible = False
        '
        'Demande
        '
        Me.Demande.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Demande.Cursor = System.Windows.Forms.Cursors.Default
        Me.Demande.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Demande.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Demande.Location = New System.Drawing.Point(-2, 593)
        Me.Demande.Name = "Demande"
        Me.Demande.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Demande.Size = New System.Drawing.Size(140, 21)
        Me.Demande.TabIndex = 23
        Me.Demande.Text = "Objectif à trouver"
        Me.Demande.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Objectif
        '
        Me.Objectif.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Objectif.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Objectif.Cursor = System.Windows.Forms.Cursors.Default
        Me.Objectif.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Objectif.ForeColor = System.Drawing.Color.Black
        Me.Objectif.Location = New System.Drawing.Point(-2, 614)
        Me.Objectif.Name = "Objectif"
        Me.Objectif.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Objectif.Size = New System.Drawing.Size(142, 34)
        Me.Objectif.TabIndex = 24
        Me.Objectif.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Theme
        '
        Me.Theme.BackColor = System.Drawing.Color.Lime
        Me.Theme.Cursor = System.Windows.Forms.Cursors.Default
        Me.Theme.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Theme.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Theme.Location = New System.Drawing.Point(10, 529)
        Me.Theme.Name = "Theme"
        Me.Theme.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Theme.Size = New System.Drawing.Size(138, 15)
        Me.Theme.TabIndex = 25
        Me.Theme.Text = "Thème de travail :"
        Me.Theme.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'NomTheme
        '
        Me.NomTheme.BackColor = System.Drawing.Color.Lime
        Me.NomTheme.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NomTheme.Cursor = System.Windows.Forms.Cursors.Default
        Me.NomTheme.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomTheme.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NomTheme.Location = New System.Drawing.Point(10, 547)
        Me.NomTheme.Name = "NomTheme"
        Me.NomTheme.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NomTheme.Size = New System.Drawing.Size(138, 34)
        Me.NomTheme.TabIndex = 26
        Me.NomTheme.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Note
        '
        Me.Note.BackColor = System.Drawing.Color.Yellow
        Me.Note.Cursor = System.Windows.Forms.Cursors.Default
        Me.Note.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Note.ForeColor = System.Drawing.Color.Red
        Me.Note.Location = New System.Drawing.Point(579, 45)
        Me.Note.Name = "Note"
        Me.Note.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Note.Size = New System.Drawing.Size(78, 24)
        Me.Note.TabIndex = 12
        Me.Note.Text = "0"
        Me.Note.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Notation
        '
        Me.Notation.BackColor = System.Drawing.Color.Yellow
        Me.Notation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Notation.Cursor = System.Windows.Forms.Cursors.Default
        Me.Notation.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Notation.Location = New System.Drawing.Point(579, 12)
        Me.Notation.Name = "Notation"
        Me.Notation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Notation.Size = New System.Drawing.Size(131, 35)
        Me.Notation.TabIndex = 78
        Me.Notation.Text = "      Progression du test         Item en cours"
        Me.Notation.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DEPART
        '
        Me.DEPART.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DEPART.Cursor = System.Windows.Forms.Cursors.Default
        Me.DEPART.Font = New System.Drawing.Font("Arial Narrow", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DEPART.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DEPART.Location = New System.Drawing.Point(4, 84)
        Me.DEPART.Name = "DEPART"
        Me.DEPART.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DEPART.Size = New System.Drawing.Size(137, 81)
        Me.DEPART.TabIndex = 2
        Me.DEPART.Text = "Clique ici pour commencer"
        Me.DEPART.UseVisualStyleBackColor = False
        '
        'Check1
        '
        Me.Check1.BackColor = System.Drawing.Color.Red
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.ForeColor = System.Drawing.Color.Red
        Me.Check1.Location = New System.Drawing.Point(662, 164)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(14, 14)
        Me.Check1.TabIndex = 5
        Me.Check1.UseVisualStyleBackColor = False
        Me.Check1.Visible = False
        '
        'Check2
        '
        Me.Check2.BackColor = System.Drawing.Color.Red
        Me.Check2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2.ForeColor = System.Drawing.Color.Red
        Me.Check2.Location = New System.Drawing.Point(461, 25)
        Me.Check2.Name = "Check2"
        Me.Check2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2.Size = New System.Drawing.Size(14, 14)
        Me.Check2.TabIndex = 6
        Me.Check2.UseVisualStyleBackColor = False
        Me.Check2.Visible = False
        '
        'Check3
        '
        Me.Check3.BackColor = System.Drawing.Color.Red
        Me.Check3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.Location = New System.Drawing.Point(179, 624)
        Me.Check3.Name = "Check3"
        Me.Check3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3.Size = New System.Drawing.Size(14, 14)
        Me.Check3.TabIndex = 7
        Me.Check3.UseVisualStyleBackColor = False
        Me.Check3.Visible = False
        '
        'Check4
        '
        Me.Check4.BackColor = System.Drawing.Color.Red
        Me.Check4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4.Location = New System.Drawing.Point(256, 10)
        Me.Check4.Name = "Check4"
        Me.Check4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4.Size = New System.Drawing.Size(14, 14)
        Me.Check4.TabIndex = 8
        Me.Check4.UseVisualStyleBackColor = False
        Me.Check4.Visible = False
        '
        'Check5
        '
        Me.Check5.BackColor = System.Drawing.Color.Red
        Me.Check5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5.Location = New System.Drawing.Point(673, 413)
        Me.Check5.Name = "Check5"
        Me.Check5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5.Size = New System.Drawing.Size(14, 14)
        Me.Check5.TabIndex = 9
        Me.Check5.UseVisualStyleBackColor = False
        Me.Check5.Visible = False
        '
        'Check6
        '
        Me.Check6.BackColor = System.Drawing.Color.Red
        Me.Check6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6.Location = New System.Drawing.Point(526, 104)
        Me.Check6.Name = "Check6"
        Me.Check6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6.Size = New System.Drawing.Size(14, 14)
        Me.Check6.TabIndex = 10
        Me.Check6.UseVisualStyleBackColor = False
        Me.Check6.Visible = False
        '
        'Check7
        '
        Me.Check7.BackColor = System.Drawing.Color.Red
        Me.Check7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check7.Location = New System.Drawing.Point(673, 315)
        Me.Check7.Name = "Check7"
        Me.Check7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check7.Size = New System.Drawing.Size(14, 14)
        Me.Check7.TabIndex = 11
        Me.Check7.UseVisualStyleBackColor = False
        Me.Check7.Visible = False
        '
        'DrapeauAllemand
        '
        Me.DrapeauAllemand.BackColor = System.Drawing.SystemColors.Control
        Me.DrapeauAllemand.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrapeauAllemand.Cursor = System.Windows.Forms.Cursors.Default
        Me.DrapeauAllemand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DrapeauAllemand.Image = CType(resources.GetObject("DrapeauAllemand.Image"), System.Drawing.Image)
        Me.DrapeauAllemand.Location = New System.Drawing.Point(643, 147)
        Me.DrapeauAllemand.Name = "DrapeauAllemand"
        Me.DrapeauAllemand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DrapeauAllemand.Size = New System.Drawing.Size(65, 41)
        Me.DrapeauAllemand.TabIndex = 14
        Me.DrapeauAllemand.TabStop = False
        Me.DrapeauAllemand.Visible = False
        '
        'DrapeauAnglais
        '
        Me.DrapeauAnglais.BackColor = System.Drawing.SystemColors.Control
        Me.DrapeauAnglais.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrapeauAnglais.Cursor = System.Windows.Forms.Cursors.Default
        Me.DrapeauAnglais.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DrapeauAnglais.Image = CType(resources.GetObject("DrapeauAnglais.Image"), System.Drawing.Image)
        Me.DrapeauAnglais.Location = New System.Drawing.Point(228, 0)
        Me.DrapeauAnglais.Name = "DrapeauAnglais"
        Me.DrapeauAnglais.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DrapeauAnglais.Size = New System.Drawing.Size(64, 33)
        Me.DrapeauAnglais.TabIndex = 15
        Me.DrapeauAnglais.TabStop = False
        Me.DrapeauAnglais.Visible = False
        '
        'DrapeauBelge
        '
        Me.DrapeauBelge.BackColor = System.Drawing.SystemColors.Control
        Me.DrapeauBelge.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrapeauBelge.Cursor = System.Windows.Forms.Cursors.Default
        Me.DrapeauBelge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DrapeauBelge.Image = CType(resources.GetObject("DrapeauBelge.Image"), System.Drawing.Image)
        Me.DrapeauBelge.Location = New System.Drawing.Point(428, 16)
        Me.DrapeauBelge.Name = "DrapeauBelge"
        Me.DrapeauBelge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DrapeauBelge.Size = New System.Drawing.Size(65, 41)
        Me.DrapeauBelge.TabIndex = 16
        Me.DrapeauBelge.TabStop = False
        Me.DrapeauBelge.Visible = False
        '
        'DrapeauLuxembourg
        '
        Me.DrapeauLuxembourg.BackColor = System.Drawing.SystemColors.Control
        Me.DrapeauLuxembourg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrapeauLuxembourg.Cursor = System.Windows.Forms.Cursors.Default
        Me.DrapeauLuxembourg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DrapeauLuxembourg.Image = CType(resources.GetObject("DrapeauLuxembourg.Image"), System.Drawing.Image)
        Me.DrapeauLuxembourg.Location = New System.Drawing.Point(506, 85)
        Me.DrapeauLuxembourg.Name = "DrapeauLuxembourg"
        Me.DrapeauLuxembourg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DrapeauLuxembourg.Size = New System.Drawing.Size(65, 40)
        Me.DrapeauLuxembourg.TabIndex = 17
        Me.DrapeauLuxembourg.TabStop = False
        Me.DrapeauLuxembourg.Visible = False
        '
        'DrapeauSuisse
        '
        Me.DrapeauSuisse.BackColor = System.Drawing.SystemColors.Control
        Me.DrapeauSuisse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrapeauSuisse.Cursor = System.Windows.Forms.Cursors.Default
        Me.DrapeauSuisse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DrapeauSuisse.Image = CType(resources.GetObject("DrapeauSuisse.Image"), System.Drawing.Image)
        Me.DrapeauSuisse.Location = New System.Drawing.Point(643, 290)
        Me.DrapeauSuisse.Name = "DrapeauSuisse"
        Me.DrapeauSuisse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DrapeauSuisse.Size = New System.Drawing.Size(63, 62)
        Me.DrapeauSuisse.TabIndex = 18
        Me.DrapeauSuisse.TabStop = False
        Me.DrapeauSuisse.Visible = False
        '
        'DrapeauItalien
        '
        Me.DrapeauItalien.BackColor = System.Drawing.SystemColors.Control
        Me.DrapeauItalien.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrapeauItalien.Cursor = System.Windows.Forms.Cursors.Default
        Me.DrapeauItalien.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DrapeauItalien.Image = CType(resources.GetObject("DrapeauItalien.Image"), System.Drawing.Image)
        Me.DrapeauItalien.Location = New System.Drawing.Point(646, 393)
        Me.DrapeauItalien.Name = "DrapeauItalien"
        Me.DrapeauItalien.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DrapeauItalien.Size = New System.Drawing.Size(64, 41)
        Me.DrapeauItalien.TabIndex = 19
        Me.DrapeauItalien.TabStop = False
        Me.DrapeauItalien.Visible = False
        '
        'DrapeauESpagnol
        '
        Me.DrapeauESpagnol.BackColor = System.Drawing.SystemColors.Control
        Me.DrapeauESpagnol.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrapeauESpagnol.Cursor = System.Windows.Forms.Cursors.Default
        Me.DrapeauESpagnol.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DrapeauESpagnol.Image = CType(resources.GetObject("DrapeauESpagnol.Image"), System.Drawing.Image)
        Me.DrapeauESpagnol.Location = New System.Drawing.Point(152, 603)
        Me.DrapeauESpagnol.Name = "DrapeauESpagnol"
        Me.DrapeauESpagnol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DrapeauESpagnol.Size = New System.Drawing.Size(64, 43)
        Me.DrapeauESpagnol.TabIndex = 20
        Me.DrapeauESpagnol.TabStop = False
        Me.DrapeauESpagnol.Visible = False
        '
        'Check8
        '
        Me.Check8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Check8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check8.Location = New System.Drawing.Point(38, 285)
        Me.Check8.Name = "Check8"
        Me.Check8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check8.Size = New System.Drawing.Size(14, 14)
        Me.Check8.TabIndex = 27
        Me.Check8.UseVisualStyleBackColor = False
        Me.Check8.Visible = False
        '
        'Check9
        '
        Me.Check9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Check9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check9.Location = New System.Drawing.Point(237, 71)
        Me.Check9.Name = "Check9"
        Me.Check9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check9.Size = New System.Drawing.Size(14, 14)
        Me.Check9.TabIndex = 28
        Me.Check9.UseVisualStyleBackColor = False
        Me.Check9.Visible = False
        '
        'Check10
        '
        Me.Check10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Check10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check10.Location = New System.Drawing.Point(456, 607)
        Me.Check10.Name = "Check10"
        Me.Check10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check10.Size = New System.Drawing.Size(14, 14)
        Me.Check10.TabIndex = 29
        Me.Check10.UseVisualStyleBackColor = False
        Me.Check10.Visible = False
        '
        'Check11
        '
        Me.Check11.BackColor = System.Drawing.SystemColors.Control
        Me.Check11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check11.Location = New System.Drawing.Point(337, 0)
        Me.Check11.Name = "Check11"
        Me.Check11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check11.Size = New System.Drawing.Size(14, 14)
        Me.Check11.TabIndex = 30
        Me.Check11.UseVisualStyleBackColor = False
        Me.Check11.Visible = False
        '
        'Voilier
        '
        Me.Voilier.BackColor = System.Drawing.SystemColors.Control
        Me.Voilier.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Voilier.Cursor = System.Windows.Forms.Cursors.Default
        Me.Voilier.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Voilier.Image = CType(resources.GetObject("Voilier.Image"), System.Drawing.Image)
        Me.Voilier.Location = New System.Drawing.Point(10, 256)
        Me.Voilier.Name = "Voilier"
        Me.Voilier.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Voilier.Size = New System.Drawing.Size(51, 75)
        Me.Voilier.TabIndex = 31
        Me.Voilier.TabStop = False
        Me.Voilier.Visible = False
        '
        'Dauphin
        '
        Me.Dauphin.BackColor = System.Drawing.SystemColors.Control
        Me.Dauphin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Dauphin.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dauphin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Dauphin.Image = CType(resources.GetObject("Dauphin.Image"), System.Drawing.Image)
        Me.Dauphin.Location = New System.Drawing.Point(428, 598)
        Me.Dauphin.Name = "Dauphin"
        Me.Dauphin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Dauphin.Size = New System.Drawing.Size(79, 43)
        Me.Dauphin.TabIndex = 32
        Me.Dauphin.TabStop = False
        Me.Dauphin.Visible = False
        '
        'Coquille
        '
        Me.Coquille.BackColor = System.Drawing.SystemColors.Control
        Me.Coquille.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Coquille.Cursor = System.Windows.Forms.Cursors.Default
        Me.Coquille.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Coquille.Image = CType(resources.GetObject("Coquille.Image"), System.Drawing.Image)
        Me.Coquille.Location = New System.Drawing.Point(206, 45)
        Me.Coquille.Name = "Coquille"
        Me.Coquille.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Coquille.Size = New System.Drawing.Size(64, 64)
        Me.Coquille.TabIndex = 33
        Me.Coquille.TabStop = False
        Me.Coquille.Visible = False
        '
        'Phoque
        '
        Me.Phoque.BackColor = System.Drawing.SystemColors.Control
        Me.Phoque.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Phoque.Cursor = System.Windows.Forms.Cursors.Default
        Me.Phoque.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Phoque.Image = CType(resources.GetObject("Phoque.Image"), System.Drawing.Image)
        Me.Phoque.Location = New System.Drawing.Point(324, -2)
        Me.Phoque.Name = "Phoque"
        Me.Phoque.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Phoque.Size = New System.Drawing.Size(48, 25)
        Me.Phoque.TabIndex = 34
        Me.Phoque.TabStop = False
        Me.Phoque.Visible = False
        '
        'Check12
        '
        Me.Check12.BackColor = System.Drawing.SystemColors.Control
        Me.Check12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check12.Location = New System.Drawing.Point(255, 499)
        Me.Check12.Name = "Check12"
        Me.Check12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check12.Size = New System.Drawing.Size(14, 14)
        Me.Check12.TabIndex = 35
        Me.Check12.UseVisualStyleBackColor = False
        Me.Check12.Visible = False
        '
        'Check13
        '
        Me.Check13.BackColor = System.Drawing.SystemColors.Control
        Me.Check13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check13.Location = New System.Drawing.Point(290, 285)
        Me.Check13.Name = "Check13"
        Me.Check13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check13.Size = New System.Drawing.Size(14, 14)
        Me.Check13.TabIndex = 36
        Me.Check13.UseVisualStyleBackColor = False
        Me.Check13.Visible = False
        '
        'Check14
        '
        Me.Check14.BackColor = System.Drawing.SystemColors.Control
        Me.Check14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check14.Location = New System.Drawing.Point(601, 219)
        Me.Check14.Name = "Check14"
        Me.Check14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check14.Size = New System.Drawing.Size(14, 14)
        Me.Check14.TabIndex = 37
        Me.Check14.UseVisualStyleBackColor = False
        Me.Check14.Visible = False
        '
        'Check15
        '
        Me.Check15.BackColor = System.Drawing.SystemColors.Control
        Me.Check15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check15.Location = New System.Drawing.Point(482, 432)
        Me.Check15.Name = "Check15"
        Me.Check15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check15.Size = New System.Drawing.Size(14, 14)
        Me.Check15.TabIndex = 38
        Me.Check15.UseVisualStyleBackColor = False
        Me.Check15.Visible = False
        '
        'Check16
        '
        Me.Check16.BackColor = System.Drawing.SystemColors.Control
        Me.Check16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check16.Location = New System.Drawing.Point(324, 152)
        Me.Check16.Name = "Check16"
        Me.Check16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check16.Size = New System.Drawing.Size(14, 14)
        Me.Check16.TabIndex = 39
        Me.Check16.UseVisualStyleBackColor = False
        Me.Check16.Visible = False
        '
        'Check17
        '
        Me.Check17.BackColor = System.Drawing.SystemColors.Control
        Me.Check17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check17.Location = New System.Drawing.Point(582, 412)
        Me.Check17.Name = "Check17"
        Me.Check17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check17.Size = New System.Drawing.Size(14, 14)
        Me.Check17.TabIndex = 40
        Me.Check17.Text = "   "
        Me.Check17.UseVisualStyleBackColor = False
        Me.Check17.Visible = False
        '
        'Check18
        '
        Me.Check18.BackColor = System.Drawing.SystemColors.Control
        Me.Check18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check18.Location = New System.Drawing.Point(673, 578)
        Me.Check18.Name = "Check18"
        Me.Check18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check18.Size = New System.Drawing.Size(14, 14)
        Me.Check18.TabIndex = 41
        Me.Check18.UseVisualStyleBackColor = False
        Me.Check18.Visible = False
        '
        'Check19
        '
        Me.Check19.BackColor = System.Drawing.SystemColors.Control
        Me.Check19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check19.Location = New System.Drawing.Point(526, 354)
        Me.Check19.Name = "Check19"
        Me.Check19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check19.Size = New System.Drawing.Size(14, 14)
        Me.Check19.TabIndex = 42
        Me.Check19.UseVisualStyleBackColor = False
        Me.Check19.Visible = False
        '
        'Check21
        '
        Me.Check21.BackColor = System.Drawing.SystemColors.Control
        Me.Check21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check21.Location = New System.Drawing.Point(237, 621)
        Me.Check21.Name = "Check21"
        Me.Check21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check21.Size = New System.Drawing.Size(14, 14)
        Me.Check21.TabIndex = 43
        Me.Check21.UseVisualStyleBackColor = False
        Me.Check21.Visible = False
        '
        'Check22
        '
        Me.Check22.BackColor = System.Drawing.SystemColors.Control
        Me.Check22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check22.Location = New System.Drawing.Point(577, 225)
        Me.Check22.Name = "Check22"
        Me.Check22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check22.Size = New System.Drawing.Size(14, 14)
        Me.Check22.TabIndex = 44
        Me.Check22.UseVisualStyleBackColor = False
        Me.Check22.Visible = False
        '
        'Check20
        '
        Me.Check20.BackColor = System.Drawing.SystemColors.Control
        Me.Check20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check20.Location = New System.Drawing.Point(390, 420)
        Me.Check20.Name = "Check20"
        Me.Check20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check20.Size = New System.Drawing.Size(14, 14)
        Me.Check20.TabIndex = 45
        Me.Check20.UseVisualStyleBackColor = False
        Me.Check20.Visible = False
        '
        'Check23
        '
        Me.Check23.BackColor = System.Drawing.SystemColors.Control
        Me.Check23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check23.Location = New System.Drawing.Point(659, 598)
        Me.Check23.Name = "Check23"
        Me.Check23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check23.Size = New System.Drawing.Size(14, 14)
        Me.Check23.TabIndex = 46
        Me.Check23.UseVisualStyleBackColor = False
        Me.Check23.Visible = False
        '
        'Check24
        '
        Me.Check24.BackColor = System.Drawing.SystemColors.Control
        Me.Check24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check24.Location = New System.Drawing.Point(357, 94)
        Me.Check24.Name = "Check24"
        Me.Check24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check24.Size = New System.Drawing.Size(14, 14)
        Me.Check24.TabIndex = 47
        Me.Check24.UseVisualStyleBackColor = False
        Me.Check24.Visible = False
        '
        'Check25
        '
        Me.Check25.BackColor = System.Drawing.SystemColors.Control
        Me.Check25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check25.Location = New System.Drawing.Point(482, 551)
        Me.Check25.Name = "Check25"
        Me.Check25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check25.Size = New System.Drawing.Size(14, 14)
        Me.Check25.TabIndex = 48
        Me.Check25.UseVisualStyleBackColor = False
        Me.Check25.Visible = False
        '
        'Check26
        '
        Me.Check26.BackColor = System.Drawing.SystemColors.Control
        Me.Check26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check26.Location = New System.Drawing.Point(694, 546)
        Me.Check26.Name = "Check26"
        Me.Check26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check26.Size = New System.Drawing.Size(14, 14)
        Me.Check26.TabIndex = 49
        Me.Check26.UseVisualStyleBackColor = False
        Me.Check26.Visible = False
        '
        'Check27
        '
        Me.Check27.BackColor = System.Drawing.SystemColors.Control
        Me.Check27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check27.Location = New System.Drawing.Point(169, 573)
        Me.Check27.Name = "Check27"
        Me.Check27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check27.Size = New System.Drawing.Size(14, 14)
        Me.Check27.TabIndex = 50
        Me.Check27.UseVisualStyleBackColor = False
        Me.Check27.Visible = False
        '
        'Check28
        '
        Me.Check28.BackColor = System.Drawing.SystemColors.Control
        Me.Check28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check28.Location = New System.Drawing.Point(534, 286)
        Me.Check28.Name = "Check28"
        Me.Check28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check28.Size = New System.Drawing.Size(14, 14)
        Me.Check28.TabIndex = 51
        Me.Check28.UseVisualStyleBackColor = False
        Me.Check28.Visible = False
        '
        'Check29
        '
        Me.Check29.BackColor = System.Drawing.SystemColors.Control
        Me.Check29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check29.Location = New System.Drawing.Point(215, 469)
        Me.Check29.Name = "Check29"
        Me.Check29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check29.Size = New System.Drawing.Size(14, 14)
        Me.Check29.TabIndex = 52
        Me.Check29.UseVisualStyleBackColor = False
        Me.Check29.Visible = False
        '
        'Check30
        '
        Me.Check30.BackColor = System.Drawing.SystemColors.Control
        Me.Check30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check30.Location = New System.Drawing.Point(31, 189)
        Me.Check30.Name = "Check30"
        Me.Check30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check30.Size = New System.Drawing.Size(14, 14)
        Me.Check30.TabIndex = 53
        Me.Check30.UseVisualStyleBackColor = False
        Me.Check30.Visible = False
        '
        'Check31
        '
        Me.Check31.BackColor = System.Drawing.SystemColors.Control
        Me.Check31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check31.Location = New System.Drawing.Point(397, 401)
        Me.Check31.Name = "Check31"
        Me.Check31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check31.Size = New System.Drawing.Size(14, 13)
        Me.Check31.TabIndex = 54
        Me.Check31.UseVisualStyleBackColor = False
        Me.Check31.Visible = False
        '
        'Check32
        '
        Me.Check32.BackColor = System.Drawing.SystemColors.Control
        Me.Check32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check32.Location = New System.Drawing.Point(461, 281)
        Me.Check32.Name = "Check32"
        Me.Check32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check32.Size = New System.Drawing.Size(14, 14)
        Me.Check32.TabIndex = 55
        Me.Check32.UseVisualStyleBackColor = False
        Me.Check32.Visible = False
        '
        'Check33
        '
        Me.Check33.BackColor = System.Drawing.SystemColors.Control
        Me.Check33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check33.Location = New System.Drawing.Point(526, 441)
        Me.Check33.Name = "Check33"
        Me.Check33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check33.Size = New System.Drawing.Size(14, 14)
        Me.Check33.TabIndex = 56
        Me.Check33.UseVisualStyleBackColor = False
        Me.Check33.Visible = False
        '
        'Check34
        '
        Me.Check34.BackColor = System.Drawing.SystemColors.Control
        Me.Check34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check34.Location = New System.Drawing.Point(261, 116)
        Me.Check34.Name = "Check34"
        Me.Check34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check34.Size = New System.Drawing.Size(14, 14)
        Me.Check34.TabIndex = 57
        Me.Check34.UseVisualStyleBackColor = False
        Me.Check34.Visible = False
        '
        'Check35
        '
        Me.Check35.BackColor = System.Drawing.SystemColors.Control
        Me.Check35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check35.Location = New System.Drawing.Point(390, 33)
        Me.Check35.Name = "Check35"
        Me.Check35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check35.Size = New System.Drawing.Size(14, 14)
        Me.Check35.TabIndex = 58
        Me.Check35.UseVisualStyleBackColor = False
        Me.Check35.Visible = False
        '
        'Check36
        '
        Me.Check36.BackColor = System.Drawing.SystemColors.Control
        Me.Check36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check36.Location = New System.Drawing.Point(310, 400)
        Me.Check36.Name = "Check36"
        Me.Check36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check36.Size = New System.Drawing.Size(14, 14)
        Me.Check36.TabIndex = 59
        Me.Check36.UseVisualStyleBackColor = False
        Me.Check36.Visible = False
        '
        'Check37
        '
        Me.Check37.BackColor = System.Drawing.SystemColors.Control
        Me.Check37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.Location = New System.Drawing.Point(482, 398)
        Me.Check37.Name = "Check37"
        Me.Check37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check37.Size = New System.Drawing.Size(14, 14)
        Me.Check37.TabIndex = 60
        Me.Check37.UseVisualStyleBackColor = False
        Me.Check37.Visible = False
        '
        'Check38
        '
        Me.Check38.BackColor = System.Drawing.SystemColors.Control
        Me.Check38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.Location = New System.Drawing.Point(514, 580)
        Me.Check38.Name = "Check38"
        Me.Check38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check38.Size = New System.Drawing.Size(14, 14)
        Me.Check38.TabIndex = 61
        Me.Check38.UseVisualStyleBackColor = False
        Me.Check38.Visible = False
        '
        'Check39
        '
        Me.Check39.BackColor = System.Drawing.SystemColors.Control
        Me.Check39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check39.Location = New System.Drawing.Point(533, 178)
        Me.Check39.Name = "Check39"
        Me.Check39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check39.Size = New System.Drawing.Size(14, 14)
        Me.Check39.TabIndex = 62
        Me.Check39.UseVisualStyleBackColor = False
        Me.Check39.Visible = False
        '
        'Check40
        '
        Me.Check40.BackColor = System.Drawing.SystemColors.Control
        Me.Check40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check40.Location = New System.Drawing.Point(442, 558)
        Me.Check40.Name = "Check40"
        Me.Check40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check40.Size = New System.Drawing.Size(14, 14)
        Me.Check40.TabIndex = 63
        Me.Check40.UseVisualStyleBackColor = False
        Me.Check40.Visible = False
        '
        'Check41
        '
        Me.Check41.BackColor = System.Drawing.SystemColors.Control
        Me.Check41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check41.Location = New System.Drawing.Point(552, 219)
        Me.Check41.Name = "Check41"
        Me.Check41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check41.Size = New System.Drawing.Size(14, 14)
        Me.Check41.TabIndex = 64
        Me.Check41.UseVisualStyleBackColor = False
        Me.Check41.Visible = False
        '
        'Check42
        '
        Me.Check42.BackColor = System.Drawing.SystemColors.Control
        Me.Check42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check42.Location = New System.Drawing.Point(176, 292)
        Me.Check42.Name = "Check42"
        Me.Check42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check42.Size = New System.Drawing.Size(14, 14)
        Me.Check42.TabIndex = 65
        Me.Check42.UseVisualStyleBackColor = False
        Me.Check42.Visible = False
        '
        'Check43
        '
        Me.Check43.BackColor = System.Drawing.SystemColors.Control
        Me.Check43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check43.Location = New System.Drawing.Point(607, 542)
        Me.Check43.Name = "Check43"
        Me.Check43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check43.Size = New System.Drawing.Size(14, 14)
        Me.Check43.TabIndex = 66
        Me.Check43.UseVisualStyleBackColor = False
        Me.Check43.Visible = False
        '
        'Check44
        '
        Me.Check44.BackColor = System.Drawing.SystemColors.Control
        Me.Check44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check44.Location = New System.Drawing.Point(461, 546)
        Me.Check44.Name = "Check44"
        Me.Check44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check44.Size = New System.Drawing.Size(14, 14)
        Me.Check44.TabIndex = 67
        Me.Check44.UseVisualStyleBackColor = False
        Me.Check44.Visible = False
        '
        'Check45
        '
        Me.Check45.BackColor = System.Drawing.SystemColors.Control
        Me.Check45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check45.Location = New System.Drawing.Point(341, 245)
        Me.Check45.Name = "Check45"
        Me.Check45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check45.Size = New System.Drawing.Size(14, 14)
        Me.Check45.TabIndex = 68
        Me.Check45.UseVisualStyleBackColor = False
        Me.Check45.Visible = False
        '
        'Check46
        '
        Me.Check46.BackColor = System.Drawing.SystemColors.Control
        Me.Check46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check46.Location = New System.Drawing.Point(361, 170)
        Me.Check46.Name = "Check46"
        Me.Check46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check46.Size = New System.Drawing.Size(14, 14)
        Me.Check46.TabIndex = 69
        Me.Check46.UseVisualStyleBackColor = False
        Me.Check46.Visible = False
        '
        'Check47
        '
        Me.Check47.BackColor = System.Drawing.SystemColors.Control
        Me.Check47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check47.Location = New System.Drawing.Point(262, 342)
        Me.Check47.Name = "Check47"
        Me.Check47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check47.Size = New System.Drawing.Size(14, 14)
        Me.Check47.TabIndex = 70
        Me.Check47.UseVisualStyleBackColor = False
        Me.Check47.Visible = False
        '
        'Check48
        '
        Me.Check48.BackColor = System.Drawing.SystemColors.Control
        Me.Check48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check48.Location = New System.Drawing.Point(171, 221)
        Me.Check48.Name = "Check48"
        Me.Check48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check48.Size = New System.Drawing.Size(14, 14)
        Me.Check48.TabIndex = 71
        Me.Check48.UseVisualStyleBackColor = False
        Me.Check48.Visible = False
        '
        'Check49
        '
        Me.Check49.BackColor = System.Drawing.SystemColors.Control
        Me.Check49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check49.Location = New System.Drawing.Point(309, 123)
        Me.Check49.Name = "Check49"
        Me.Check49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check49.Size = New System.Drawing.Size(14, 14)
        Me.Check49.TabIndex = 72
        Me.Check49.UseVisualStyleBackColor = False
        Me.Check49.Visible = False
        '
        'Check50
        '
        Me.Check50.BackColor = System.Drawing.SystemColors.Control
        Me.Check50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check50.Location = New System.Drawing.Point(462, 420)
        Me.Check50.Name = "Check50"
        Me.Check50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check50.Size = New System.Drawing.Size(14, 14)
        Me.Check50.TabIndex = 73
        Me.Check50.UseVisualStyleBackColor = False
        Me.Check50.Visible = False
        '
        'Check51
        '
        Me.Check51.BackColor = System.Drawing.SystemColors.Control
        Me.Check51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check51.Location = New System.Drawing.Point(143, 279)
        Me.Check51.Name = "Check51"
        Me.Check51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check51.Size = New System.Drawing.Size(14, 14)
        Me.Check51.TabIndex = 74
        Me.Check51.UseVisualStyleBackColor = False
        Me.Check51.Visible = False
        '
        'Check52
        '
        Me.Check52.BackColor = System.Drawing.SystemColors.Control
        Me.Check52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check52.Location = New System.Drawing.Point(601, 183)
        Me.Check52.Name = "Check52"
        Me.Check52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check52.Size = New System.Drawing.Size(14, 14)
        Me.Check52.TabIndex = 75
        Me.Check52.UseVisualStyleBackColor = False
        Me.Check52.Visible = False
        '
        'Check53
        '
        Me.Check53.BackColor = System.Drawing.SystemColors.Control
        Me.Check53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check53.Location = New System.Drawing.Point(535, 586)
        Me.Check53.Name = "Check53"
        Me.Check53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check53.Size = New System.Drawing.Size(14, 14)
        Me.Check53.TabIndex = 76
        Me.Check53.UseVisualStyleBackColor = False
        Me.Check53.Visible = False
        '
        'Check54
        '
        Me.Check54.BackColor = System.Drawing.SystemColors.Control
        Me.Check54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check54.Location = New System.Drawing.Point(319, 572)
        Me.Check54.Name = "Check54"
        Me.Check54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check54.Size = New System.Drawing.Size(14, 14)
        Me.Check54.TabIndex = 77
        Me.Check54.UseVisualStyleBackColor = False
        Me.Check54.Visible = False
        '
        'PB
        '
        Me.PB.BackColor = System.Drawing.Color.Cornsilk
        Me.PB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PB.Location = New System.Drawing.Point(438, 0)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(272, 12)
        Me.PB.TabIndex = 80
        '
        'Carte
        '
        Me.Carte.BackColor = System.Drawing.Color.White
        Me.Carte.BackgroundImage = CType(resources.GetObject("Carte.BackgroundImage"), System.Drawing.Image)
        Me.Carte.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Carte.Controls.Add(Me.PB)
        Me.Carte.Controls.Add(Me.Check54)
        Me.Carte.Controls.Add(Me.Check53)
        Me.Carte.Controls.Add(Me.Check52)
        Me.Carte.Controls.Add(Me.Check51)
        Me.Carte.Controls.Add(Me.Check50)
        Me.Carte.Controls.Add(Me.Check49)
        Me.Carte.Controls.Add(Me.Check48)
        Me.Carte.Controls.Add(Me.Check47)
        Me.Carte.Controls.Add(Me.Check46)
        Me.Carte.Controls.Add(Me.Check45)
        Me.Carte.Controls.Add(Me.Check44)
        Me.Carte.Controls.Add(Me.Check43)
        Me.Carte.Controls.Add(Me.Check42)
        Me.Carte.Controls.Add(Me.Check41)
        Me.Carte.Controls.Add(Me.Check40)
        Me.Carte.Controls.Add(Me.Check39)
        Me.Carte.Controls.Add(Me.Check38)
        Me.Carte.Controls.Add(Me.Check37)
        Me.Carte.Controls.Add(Me.Check36)
        Me.Carte.Controls.Add(Me.Check35)
        Me.Carte.Controls.Add(Me.Check34)
        Me.Carte.Controls.Add(Me.Check33)
        Me.Carte.Controls.Add(Me.Check32)
        Me.Carte.Controls.Add(Me.Check31)
        Me.Carte.Controls.Add(Me.Check30)
        Me.Carte.Controls.Add(Me.Check29)
        Me.Carte.Controls.Add(Me.Check28)
        Me.Carte.Controls.Add(Me.Check27)
        Me.Carte.Controls.Add(Me.Check26)
        Me.Carte.Controls.Add(Me.Check25)
        Me.Carte.Controls.Add(Me.Check24)
        Me.Carte.Controls.Add(Me.Check23)
        Me.Carte.Controls.Add(Me.Check20)
        Me.Carte.Controls.Add(Me.Check22)
        Me.Carte.Controls.Add(Me.Check21)
        Me.Carte.Controls.Add(Me.Check19)
        Me.Carte.Controls.Add(Me.Check18)
        Me.Carte.Controls.Add(Me.Check17)
        Me.Carte.Controls.Add(Me.Check16)
        Me.Carte.Controls.Add(Me.Check15)
        Me.Carte.Controls.Add(Me.Check14)
        Me.Carte.Controls.Add(Me.Check13)
        Me.Carte.Controls.Add(Me.Check12)
        Me.Carte.Controls.Add(Me.Phoque)
        Me.Carte.Controls.Add(Me.Coquille)
        Me.Carte.Controls.Add(Me.Dauphin)
        Me.Carte.Controls.Add(Me.Voilier)
        Me.Carte.Controls.Add(Me.Check11)
        Me.Carte.Controls.Add(Me.Check10)
        Me.Carte.Controls.Add(Me.Check9)
        Me.Carte.Controls.Add(Me.Check8)
        Me.Carte.Controls.Add(Me.DrapeauESpagnol)
        Me.Carte.Controls.Add(Me.DrapeauItalien)
        Me.Carte.Controls.Add(Me.DrapeauSuisse)
        Me.Carte.Controls.Add(Me.DrapeauLuxembourg)
        Me.Carte.Controls.Add(Me.DrapeauBelge)
        Me.Carte.Controls.Add(Me.DrapeauAnglais)
        Me.Carte.Controls.Add(Me.DrapeauAllemand)
        Me.Carte.Controls.Add(Me.Check7)
        Me.Carte.Controls.Add(Me.Check6)
        Me.Carte.Controls.Add(Me.Check5)
        Me.Carte.Controls.Add(Me.Check4)
        Me.Carte.Controls.Add(Me.Check3)
        Me.Carte.Controls.Add(Me.Check2)
        Me.Carte.Controls.Add(Me.Check1)
        Me.Carte.Controls.Add(Me.DEPART)
        Me.Carte.Controls.Add(Me.Notation)
        Me.Carte.Controls.Add(Me.Note)
        Me.Carte.Controls.Add(Me.NomTheme)
        Me.Carte.Controls.Add(Me.Theme)
        Me.Carte.Controls.Add(Me.Objectif)
        Me.Carte.Controls.Add(Me.Demande)
        Me.Carte.Controls.Add(Me.Erreurs)
        Me.Carte.Controls.Add(Me.Erreur)
        Me.Carte.Controls.Add(Me.Label1)
        Me.Carte.Controls.Add(Me.sur)
        Me.Carte.Controls.Add(Me.Test)
        Me.Carte.Controls.Add(Me.Rubrique)
        Me.Carte.Controls.Add(Me.NOM)
        Me.Carte.Cursor = System.Windows.Forms.Cursors.Default
        Me.Carte.ForeColor = System.Drawing.Color.White
        Me.Carte.Location = New System.Drawing.Point(0, 0)
        Me.Carte.Name = "Carte"
        Me.Carte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Carte.Size = New System.Drawing.Size(717, 651)
        Me.Carte.TabIndex = 0
        Me.Carte.TabStop = True
        '
        'France
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.ScrollBar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(715, 651)
        Me.Controls.Add(Me.Carte)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 25)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "France"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "    Jeu de la France  - Evaluation des connaissances géographiques  par Paul DURAND" & _
            " - Visual Studio 2020 - Carte réduite"
        CType(Me.DrapeauAllemand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrapeauAnglais, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrapeauBelge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrapeauLuxembourg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrapeauSuisse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrapeauItalien, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrapeauESpagnol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Voilier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dauphin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Coquille, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Phoque, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Carte.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
