''' <summary>
''' Declared by the screens beside claseLogoSierra, which does the work of showing the logo.
''' </summary>
Public Class claseExhibeLogo
End Class
