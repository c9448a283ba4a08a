<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bonjour
	Inherits System.Windows.Forms.Form
#Region "Code généré par le Concepteur Windows Form "
	
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	
	'Form remplace la méthode Dispose pour nettoyer la liste des composants.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	
	'Requise par le Concepteur Windows Form
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents nj As System.Windows.Forms.TextBox
	Public WithEvents Accueil3 As System.Windows.Forms.Label
	Public WithEvents Accueil2 As System.Windows.Forms.Label
	Public WithEvents Accueil As System.Windows.Forms.Label
	'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
	'Elle peut être modifiée à l'aide du Concepteur Windows Form.
	'Ne la modifiez pas à l'aide de l'éditeur de code.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Bonjour))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.nj = New System.Windows.Forms.TextBox()
		Me.Accueil3 = New System.Windows.Forms.Label()
		Me.Accueil2 = New System.Windows.Forms.Label()
		Me.Accueil = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		'
		'nj
		'
		Me.nj.AcceptsReturn = True
		Me.nj.BackColor = System.Drawing.SystemColors.Window
		Me.nj.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nj.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.nj.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.nj.Location = New System.Drawing.Point(232, 96)
		Me.nj.MaxLength = 0
		Me.nj.Name = "nj"
		Me.nj.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nj.Size = New System.Drawing.Size(313, 29)
		Me.nj.TabIndex = 2
		Me.nj.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Accueil3
		'
		Me.Accueil3.BackColor = System.Drawing.SystemColors.Control
		Me.Accueil3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Accueil3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Accueil3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Accueil3.Location = New System.Drawing.Point(49, 138)
		Me.Accueil3.Name = "Accueil3"
		Me.Accueil3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Accueil3.Size = New System.Drawing.Size(465, 25)
		Me.Accueil3.TabIndex = 3
		Me.Accueil3.Text = "Puis valide avec la touche  ""ENTRÉE"""
		Me.Accueil3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Accueil2
		'
		Me.Accueil2.BackColor = System.Drawing.SystemColors.Control
		Me.Accueil2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Accueil2.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Accueil2.ForeColor = System.Drawing.Color.Red
		Me.Accueil2.Location = New System.Drawing.Point(0, 96)
		Me.Accueil2.Name = "Accueil2"
		Me.Accueil2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Accueil2.Size = New System.Drawing.Size(225, 33)
		Me.Accueil2.TabIndex = 1
		Me.Accueil2.Text = "Tape ton NOM ici  >>>"
		Me.Accueil2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Accueil
		'
		Me.Accueil.BackColor = System.Drawing.SystemColors.Control
		Me.Accueil.Cursor = System.Windows.Forms.Cursors.Default
		Me.Accueil.Font = New System.Drawing.Font("Segoe Script", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Accueil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Accueil.Location = New System.Drawing.Point(8, 8)
		Me.Accueil.Name = "Accueil"
		Me.Accueil.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Accueil.Size = New System.Drawing.Size(553, 81)
		Me.Accueil.TabIndex = 0
		Me.Accueil.Text = "Bonjour, bienvenue à toi. Tu vas pouvoir tester tes connaissances sur la géograph" & _
"ie de la France. Il me faut tout d'abord  connaître ton nom avant de lancer les " & _
"tests de connaissance..."
		Me.Accueil.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Bonjour
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(575, 185)
		Me.Controls.Add(nj)
		Me.Controls.Add(Accueil3)
		Me.Controls.Add(Accueil2)
		Me.Controls.Add(Accueil)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 25)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Bonjour"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "      Jeu de la France - Accueil des participant(e)s au test"
		Me.ResumeLayout(False)
		Me.PerformLayout()
		
	End Sub
#End Region 
End Class
