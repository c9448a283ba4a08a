Partial Class France
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip

    Public WithEvents NOM As System.Windows.Forms.Label

    Public WithEvents Rubrique As System.Windows.Forms.Label

    Public WithEvents Test As System.Windows.Forms.Label

    Public WithEvents sur As System.Windows.Forms.Label

    Public WithEvents Label1 As System.Windows.Forms.Label

    Public WithEvents Erreurs As System.Windows.Forms.Label

    Public WithEvents Erreur As System.Windows.Forms.Label

    Public WithEvents Demande As System.Windows.Forms.Label

    Public WithEvents Objectif As System.Windows.Forms.Label

    Public WithEvents Theme As System.Windows.Forms.Label

    Public WithEvents NomTheme As System.Windows.Forms.Label

    Public WithEvents Note As System.Windows.Forms.Label

    Public WithEvents Notation As System.Windows.Forms.Label

    Public WithEvents DEPART As System.Windows.Forms.Button

    Public WithEvents Check1 As System.Windows.Forms.CheckBox

    Public WithEvents Check2 As System.Windows.Forms.CheckBox

    Public WithEvents Check3 As System.Windows.Forms.CheckBox

    Public WithEvents Check4 As System.Windows.Forms.CheckBox

    Public WithEvents Check5 As System.Windows.Forms.CheckBox

    Public WithEvents Check6 As System.Windows.Forms.CheckBox

    Public WithEvents Check7 As System.Windows.Forms.CheckBox

    Public WithEvents DrapeauAllemand As System.Windows.Forms.PictureBox

    Public WithEvents DrapeauAnglais As System.Windows.Forms.PictureBox

    Public WithEvents DrapeauBelge As System.Windows.Forms.PictureBox

    Public WithEvents DrapeauLuxembourg As System.Windows.Forms.PictureBox

    Public WithEvents DrapeauSuisse As System.Windows.Forms.PictureBox

    Public WithEvents DrapeauItalien As System.Windows.Forms.PictureBox

    Public WithEvents DrapeauESpagnol As System.Windows.Forms.PictureBox

    Public WithEvents Check8 As System.Windows.Forms.CheckBox

    Public WithEvents Check9 As System.Windows.Forms.CheckBox

    Public WithEvents Check10 As System.Windows.Forms.CheckBox

    Public WithEvents Check11 As System.Windows.Forms.CheckBox

    Public WithEvents Voilier As System.Windows.Forms.PictureBox

    Public WithEvents Dauphin As System.Windows.Forms.PictureBox

    Public WithEvents Coquille As System.Windows.Forms.PictureBox

    Public WithEvents Phoque As System.Windows.Forms.PictureBox

    Public WithEvents Check12 As System.Windows.Forms.CheckBox

    Public WithEvents Check13 As System.Windows.Forms.CheckBox

    Public WithEvents Check14 As System.Windows.Forms.CheckBox

    Public WithEvents Check15 As System.Windows.Forms.CheckBox

    Public WithEvents Check16 As System.Windows.Forms.CheckBox

    Public WithEvents Check17 As System.Windows.Forms.CheckBox

    Public WithEvents Check18 As System.Windows.Forms.CheckBox

    Public WithEvents Check19 As System.Windows.Forms.CheckBox

    Public WithEvents Check21 As System.Windows.Forms.CheckBox

    Public WithEvents Check22 As System.Windows.Forms.CheckBox

    Public WithEvents Check20 As System.Windows.Forms.CheckBox

    Public WithEvents Check23 As System.Windows.Forms.CheckBox

    Public WithEvents Check24 As System.Windows.Forms.CheckBox

    Public WithEvents Check25 As System.Windows.Forms.CheckBox

    Public WithEvents Check26 As System.Windows.Forms.CheckBox

    Public WithEvents Check27 As System.Windows.Forms.CheckBox

    Public WithEvents Check28 As System.Windows.Forms.CheckBox

    Public WithEvents Check29 As System.Windows.Forms.CheckBox

    Public WithEvents Check30 As System.Windows.Forms.CheckBox

    Public WithEvents Check31 As System.Windows.Forms.CheckBox

    Public WithEvents Check32 As System.Windows.Forms.CheckBox

    Public WithEvents Check33 As System.Windows.Forms.CheckBox

    Public WithEvents Check34 As System.Windows.Forms.CheckBox

    Public WithEvents Check35 As System.Windows.Forms.CheckBox

    Public WithEvents Check36 As System.Windows.Forms.CheckBox
End Class
