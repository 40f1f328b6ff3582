Imports System.IO

''' <summary>
''' The company's logo and icon, read from Logo.png and Logo.ico in the program's folder when they
''' are there; otherwise both stay Nothing and the forms keep their own.
''' </summary>
Public Class claseLogoSierra
    Public clase_picLogo1c As Image
    Public clase_icon As Icon

    Public Sub clase_ExhibeLogo()
        Dim strLogo As String = Path.Combine(Application.StartupPath, "Logo.png")
        Dim strIcono As String = Path.Combine(Application.StartupPath, "Logo.ico")
        If File.Exists(strLogo) Then clase_picLogo1c = Image.FromFile(strLogo)
        If File.Exists(strIcono) Then clase_icon = New Icon(strIcono)
    End Sub
End Class
