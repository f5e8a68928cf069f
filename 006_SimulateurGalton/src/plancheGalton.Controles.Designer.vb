Partial Class plancheGalton
    Inherits System.Windows.Forms.Form

    Friend WithEvents ImageGyro As PictureBox
    Friend WithEvents Sablier As PictureBox
    Friend WithEvents SablierFixe As PictureBox
    Friend WithEvents Aff_stat1 As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Stat3 As Button
    Friend WithEvents Stat2 As Button
    Friend WithEvents Stat1 As Button
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents nb3 As Label
    Friend WithEvents colonne As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents colonne2 As Label
    Friend WithEvents nb2 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents colonne1 As Label
    Friend WithEvents nb1 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents ATotal As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents RG As TextBox
    Friend WithEvents RD As TextBox
    Friend WithEvents demons As Label
End Class
