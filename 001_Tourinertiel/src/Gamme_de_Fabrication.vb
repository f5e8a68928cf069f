''' <summary>
''' The routing sheet of the part, shown as a picture. The picture is read from
''' Gamme_de_Fabrication.resx ("Image_gamme.Image"), which holds none here: the window is blank.
''' </summary>
Public Class Gamme_de_Fabrication
End Class
